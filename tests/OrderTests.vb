Imports System.IO.Compression
Imports System.Reflection
Imports StorageWinFormA

' 订单管理: a new order (FormAccountInfo) with its goods (FormGoods) and fees (FormFee), the order
' list (FormAccount), and the batch import of orders and goods from Excel files (FormBatchLoad).
Public Class OrderTests
    Implements IDisposable
    ''' <summary>
    ''' Used only to seed rows before a test, with values passed through its "?" parameters; the
    ''' results are read back through TestDb.Query in Rows, Listed and Order.
    ''' </summary>
    Private ReadOnly db As New DBOP.DBOPA
    ' The Excel files of a test, in a folder of their own: the file dialog lists the folder, and
    ' Mono's thumbnails of other pictures there can stall its closing.
    Private ReadOnly dir As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "orders-" & Guid.NewGuid().ToString("N"))).FullName
    ''' <summary>
    ''' The header rows of the two import sheets, with 11 and 19 columns. Sheet splits every line at
    ''' ",", so the data lines below must keep the same count, with empty cells written as nothing
    ''' between commas, as in DD105 and G105.
    ''' </summary>
    Private Const OrderHead As String = "订单编号,客户名称,计费方式,件数,重量,体积,货物价值,预计入库时间,预计出库时间,销售人,备注"
    Private Const GoodsHead As String = "订单编号,货物编号,货物名称,货物大类,货物小类,件数,单位,重量,体积,长,宽,高,型号,颜色,样式,产地,包装方式,保质期,生产日期"

    ''' <summary>
    ''' Every test gets its own instance, so each starts a fresh Session and seeds the same two
    ''' customers and two goods types. 食品/饮料 has IsProduceDate 1 and 电器/小家电 has 0, which is why only
    ''' food asks for a production date in the goods test.
    ''' </summary>
    Public Sub New()
        Session.Start()
        ' The codes match those Order picks: 华联商贸 gives C101 and any other owner gives C102. C102
        ' has an empty Tel.
        db.Update("insert into Customer (CompanyCode, CompanyName, Person, Tel, Address) values ('C101','华联商贸','张三','010-1234','北京路1号'),('C102','东方物流','李四','','上海路2号')")
        db.Update("insert into GoodsType (TypeName1, TypeName2, IsProduceDate) values ('食品','饮料',1),('电器','小家电',0)")
        Using boxes As New Dialogs, main As New FormMain ' loads the pickers' lists again
            main.Show()
            main.Close()
        End Using
    End Sub

    ''' <summary>
    ''' The folder is deleted recursively, with every sheet the test wrote into it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        IO.Directory.Delete(dir, True)
    End Sub

    ''' <summary>
    ''' Inserts an order tagged 未入库 and uses `arrive` for both RArriveDate and InvalidationDate. It
    ''' returns the highest Id in StorageOrder as text, which the tests hand to FormAccountInfo.ID
    ''' to open that order.
    ''' </summary>
    Private Function Order(ByVal no As String, ByVal bill As String, ByVal owner As String, ByVal value As Integer, ByVal input As Date, ByVal arrive As Date) As String
        db.Update("insert into StorageOrder (Tag, OrderNo, BillNo, CompanyCode, CompanyName, GoodsValue, InputDate, RArriveDate, InvalidationDate) values ('未入库',?,?,?,?,?,?,?,?)",
                  no, bill, If(owner = "华联商贸", "C101", "C102"), owner, value, input, arrive, arrive)
        Return CStr(TestDb.Query("select max(Id) from StorageOrder").Rows(0)(0))
    End Function

    ''' <summary>
    ''' Joins each row's values with single spaces, so a null or empty value shows as two spaces
    ''' together, as in "G002  0 8 0". It then removes ".0", so a stored 300.0 compares as "300"
    ''' while 2.5 is left alone.
    ''' </summary>
    Private Shared Function Rows(ByVal sql As String) As String()
        Return TestDb.Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray).Replace(".0", "")).ToArray()
    End Function

    ''' <summary>
    ''' Reads the column by position from the grid's DataTable rows, which keep their table order
    ''' even when the DefaultView is sorted.
    ''' </summary>
    Private Shared Function Listed(ByVal grid As DataGrid, ByVal col As Integer) As String
        Return String.Join(" ", CType(grid.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(col))))
    End Function

    ' Double-clicks the current (first) row of the Base picker that just opened.
    Private Shared Sub Choose(ByVal picker As Form)
        ' OnDoubleClick is protected, so it is reached by reflection on the picker's DG. This
        ' raises DoubleClick just as a user's double-click would.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(CType(picker, StorageCommonA.Base).DG, {EventArgs.Empty})
    End Sub

    ' Runs `act`; `work` fills the modal form it opens, which is then closed if still open.
    ' Returns what the message boxes said.
    Private Shared Function Click(ByVal act As Action, Optional ByVal work As Action(Of Form) = Nothing) As List(Of String)
        ' `work` runs later on the form's message loop, not inside `act`. Its exception is held
        ' here and thrown once `act` has returned, so an assertion failing inside `work` still
        ' fails the test.
        Dim failure As Exception = Nothing
        Using boxes As New Dialogs
            ' BeginInvoke queues `work` until the modal form is running its loop, while `act`
            ' stays blocked inside the call that opened it.
            boxes.OnForm = Sub(f) f.BeginInvoke(New MethodInvoker(Sub()
                Try
                    work(f)
                Catch ex As Exception
                    failure = ex
                End Try
                ' The form is closed if still shown, for example after a refused save kept it
                ' open, so the modal call returns and `act` can go on.
                If f.Visible Then f.Close()
            End Sub))
            act()
            ' Rethrown only after `act` has finished, so a form that failed is still closed before
            ' the test stops.
            If failure IsNot Nothing Then Throw failure
            ' The texts are read before `boxes` is disposed at End Using.
            Return boxes.Texts
        End Using
    End Function

    ' A one-sheet .xlsx; each line is a row, its cells split at ",".
    Private Function Sheet(ByVal ParamArray lines As String()) As String
        ' A new name in the test's own folder, so every call writes a separate file.
        Dim path As String = IO.Path.Combine(dir, Guid.NewGuid().ToString("N") & ".xlsx")
        ' The shared start of the Open XML namespaces; each part below appends its own ending and
        ' closing quote.
        Dim ns As String = " xmlns=""http://schemas.openxmlformats.org/"
        ' Builds a workbook with one sheet named S, linked by relationship id "s" to xl/s.xml.
        ' Every cell is an inline string, so numbers and dates reach the import as text, and cells
        ' are placed by their order in the row.
        Dim parts As New Dictionary(Of String, String) From {
            {"xl/workbook.xml", "<workbook" & ns & "spreadsheetml/2006/main"" xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships""><sheets><sheet name=""S"" sheetId=""1"" r:id=""s""/></sheets></workbook>"},
            {"xl/_rels/workbook.xml.rels", "<Relationships" & ns & "package/2006/relationships""><Relationship Id=""s"" Target=""s.xml""/></Relationships>"},
            {"xl/s.xml", "<worksheet" & ns & "spreadsheetml/2006/main""><sheetData>" &
                String.Concat(lines.Select(Function(l) "<row>" & String.Concat(l.Split(","c).Select(Function(c) "<c t=""inlineStr""><is><t>" & c & "</t></is></c>")) & "</row>")) & "</sheetData></worksheet>"}}
        ' The zip's directory is written when the archive is disposed at End Using, and this also
        ' closes the file stream it was given.
        Using zip As New ZipArchive(IO.File.Create(path), ZipArchiveMode.Create)
            For Each part As KeyValuePair(Of String, String) In parts
                ' StreamWriter writes UTF-8 by default, so the Chinese cell text keeps the XML's
                ' default encoding.
                Using w As New IO.StreamWriter(zip.CreateEntry(part.Key).Open())
                    w.Write(part.Value)
                End Using
            Next
        End Using
        Return path
    End Function

    ' Chooses a file through the path box's file dialog.
    Private Shared Function Pick(ByVal form As FormBatchLoad, ByVal box As DevExpress.XtraEditors.ButtonEdit, ByVal file As String) As List(Of String)
        ' Both settings must be made before the button opens the dialog, so it opens in the test
        ' folder with the file already named. "Open" is then clicked on the dialog form, and the
        ' message boxes this raises, such as 选择导入文件不正确, are returned.
        form.OpenFileDialog1.InitialDirectory = IO.Path.GetDirectoryName(file)
        form.OpenFileDialog1.FileName = file
        Return Click(Sub() box.ClickButton(Nothing), Sub(f) f.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick())
    End Function

    <Fact>
    Public Sub NewOrderGetsItsBillNoAndStateAndReopensAsSaved()
        Using boxes As New Dialogs, f As New FormAccountInfo
            f.Show()
            ' The bill number is assigned when the form opens, before anything is saved.
            Assert.Equal("Y30000001", f.T_billno.Text)
            f.T_OrderNo.Text = "DD001" : f.t_FeeWay.Text = "按重量" : f.T_Amount.Text = "10" : f.T_vol.Text = "2.5" : f.T_Value.Text = "5000"
            f.DateEdit1.DateTime = #12/20/2026# : f.TimeEdit1.Text = "09:30:00" : f.DateEdit2.DateTime = #1/10/2027# : f.TimeEdit2.Text = "17:00:00"
            ' No customer has been chosen yet, so the first save is refused with 请选择货主.
            f.B_save.PerformClick()
            boxes.OnForm = AddressOf Choose
            ' With OnForm set to Choose, each picker selects its first row: C101, the first
            ' customer inserted, and 管理员 as the person.
            f.B_Customer.ClickButton(Nothing)
            f.B_Person.ClickButton(Nothing)
            Assert.Equal("C101/华联商贸 张三 010-1234 北京路1号 管理员", String.Join(" ", f.B_Customer.Text, f.T_Person.Text, f.T_Tel.Text, f.T_Address.Text, f.B_Person.Text))
            ' The weight is still empty, so this save is refused on the weight, volume and amount
            ' check. The next save passes once T_weight is filled.
            f.B_save.PerformClick()
            f.T_weight.Text = "300"
            f.B_save.PerformClick()
            ' Saved again from the same form, the new order is updated, not refused as a clash.
            f.T_Value.Text = "6000"
            f.B_save.PerformClick()
            Assert.Equal({"请选择货主", "请检查重量、体积、件数的输入", "保存成功", "保存成功"}, boxes.Texts)
        End Using
        ' There is one row after two successful saves, so the second save updated the order rather
        ' than inserting a new one.
        Assert.Equal({"未入库 Y30000001 C101 管理员"}, Rows("select Tag, BillNo, CompanyCode, InputPerson from StorageOrder"))
        Using boxes As New Dialogs, f As New FormAccountInfo
            ' "1" is the Id of the order just saved, the only row in the table.
            f.ID = "1"
            f.Show()
            Assert.Equal("DD001 C101/华联商贸 张三 按重量 10 2.5 300 6000 12/20/2026 09:30:00 01/10/2027 17:00:00 管理员",
                         String.Join(" ", f.T_OrderNo.Text, f.B_Customer.Text, f.T_Person.Text, f.t_FeeWay.Text, f.T_Amount.Text, f.T_vol.Text, f.T_weight.Text, f.T_Value.Text,
                                     f.DateEdit1.Text, f.TimeEdit1.Text, f.DateEdit2.Text, f.TimeEdit2.Text, f.B_Person.Text))
            f.Close()
            ' A new order under the same order number is refused.
            Dim again As New FormAccountInfo
            again.Show()
            again.T_OrderNo.Text = "DD001"
            again.B_save.PerformClick()
            again.Close()
            Assert.Equal({"请检查订单号的输入"}, boxes.Texts)
        End Using
        ' The menu opens the order forms.
        Dim opened As New List(Of String)
        Using main As New FormMain
            main.Show()
            ' Lets the newly shown main form handle its pending messages before the menu items are
            ' clicked.
            Application.DoEvents()
            ' Each menu item opens its form modally. Click records the form's name and closes it,
            ' so the three forms open one after another in menu order.
            Click(Sub()
                      main.MenuItem18.PerformClick()
                      main.MenuItem19.PerformClick()
                      main.MenuItem25.PerformClick()
                  End Sub, Sub(f) opened.Add(f.Name))
            main.Close()
        End Using
        Assert.Equal({"FormAccountInfo", "FormAccount", "FormBatchLoad"}, opened)
    End Sub

    <Fact>
    Public Sub GoodsLinesAreAddedEditedAndDeletedThroughFormGoods()
        Dim stayed As Boolean, loaded As String = ""
        Using f As New FormAccountInfo
            ' Order returns the new Id, which opens that order. Its bill number Y1 is what
            ' FormGoods shows in T_BillNo.
            f.ID = Order("DD001", "Y1", "华联商贸", 100, Now, Now)
            f.Show()
            ' Food needs its production date; the check keeps the entries on screen.
            Assert.Equal({"生产日期不能为空", "保存成功"}, Click(AddressOf f.B_Add.PerformClick, Sub(g As FormGoods)
                g.T_GoodsNo.Text = "G001" : g.T_GoodsName.Text = "可乐" : g.T_Amount.Text = "5" : g.T_Packaging.Text = "箱" : g.B_GoodsType.Text = "食品/饮料"
                g.B_Enter.PerformClick()
                stayed = g.Visible
                ' If the first Enter closed the form, the second entry is skipped, so
                ' Assert.True(stayed) fails instead of acting on a closed form.
                If Not stayed Then Return
                g.t_ProduceDate.DateTime = #12/2/2026# : g.T_ShelfLife.Text = "12"
                g.B_Enter.PerformClick()
            End Sub))
            Assert.True(stayed)
            ' An appliance needs none, and its empty date loads again.
            Click(AddressOf f.B_Add.PerformClick, Sub(g As FormGoods)
                g.T_GoodsNo.Text = "G002" : g.T_GoodsName.Text = "风扇" : g.T_Amount.Text = "2" : g.T_Packaging.Text = "箱"
                g.T_Type.Text = "XH" : g.T_Mode.Text = "YS" : g.B_GoodsType.Text = "电器/小家电" : g.T_ProducePlace.Text = "广州"
                g.B_Enter.PerformClick()
            End Sub)
            ' Column 3 of the goods grid holds the goods number.
            Assert.Equal("G001 G002", Listed(f.DataGrid1, 3))
            ' Row 1 is G002, the appliance, so the amend form loads an empty production date.
            f.DataGrid1.CurrentRowIndex = 1
            Assert.Equal({"保存成功"}, Click(AddressOf f.B_amend.PerformClick, Sub(g As FormGoods)
                loaded = String.Join(" ", g.T_BillNo.Text, g.T_GoodsNo.Text, g.T_Type.Text, g.T_Mode.Text, g.t_ProduceDate.Text, g.T_ProducePlace.Text, g.B_GoodsType.Text)
                g.T_Amount.Text = "8"
                g.B_Enter.PerformClick()
            End Sub))
            ' The two spaces are the empty production date of G002, loaded back as empty.
            Assert.Equal("Y1 G002 XH YS  广州 电器/小家电", loaded)
            ' Selecting row 0 marks G001 for the delete. Dialogs answers the confirmation, and its
            ' text is returned with the result.
            f.DataGrid1.Select(0)
            Assert.Equal({"是否确定删除？", "删除成功！"}, Click(AddressOf f.B_delete.PerformClick))
            Assert.Equal("G002", Listed(f.DataGrid1, 3))
        End Using
        ' The deleted G001 is still in Goods, with Isdel 1. G002 keeps its amended amount of 8,
        ' with no production date and a shelf life of 0.
        Assert.Equal({"G001 2026-12-02 00:00:00 12 5 1", "G002  0 8 0"}, Rows("select GoodsNo, ProduceDate, ShelfLife, Amount, Isdel from Goods"))
    End Sub

    <Fact>
    Public Sub FeesAreAddedEditedAndDeletedOnTheOrder()
        Dim stayed As Boolean, loaded As String = ""
        Using f As New FormAccountInfo
            f.ID = Order("DD001", "Y1", "华联商贸", 100, Now, Now)
            f.Show()
            ' The fee buttons and DataGrid2 are on the Fee tab page, which is selected, and its
            ' messages are pumped, before any fee button is clicked.
            f.XtraTabControl1.SelectedTabPage = f.Fee
            Application.DoEvents()
            Assert.Equal({"请输入费用类型", "保存成功"}, Click(AddressOf f.B_FeeAdd.PerformClick, Sub(fee As FormFee)
                ' The form's values are captured before anything is typed: account Z1, the order's
                ' bill Y1, its owner, and 应收.
                loaded = String.Join(" ", fee.T_AccountNo.Text, fee.T_billno.Text, fee.B_FeeObject.Text, fee.C_IO.Text)
                fee.T_money.Text = "200"
                fee.B_Save.PerformClick()
                stayed = fee.Visible
                If Not stayed Then Return
                fee.B_FeeType.Text = "仓储费"
                fee.B_Save.PerformClick()
            End Sub))
            Assert.True(stayed)
            Assert.Equal("Z1 Y1 华联商贸 应收", loaded)
            ' Column 1 of the fee grid is the account number.
            Assert.Equal("Z1", Listed(f.DataGrid2, 1))
            f.DataGrid2.CurrentRowIndex = 0
            Click(AddressOf f.B_FeeAmend.PerformClick, Sub(fee As FormFee)
                loaded = fee.C_IO.Text & " " & fee.T_money.Text
                ' Switching to 应付 moves the 300 from Credit to Debit, which the row below shows as
                ' Credit 0 and Debit 300.
                fee.C_IO.Text = "应付" : fee.T_money.Text = "300"
                fee.B_Save.PerformClick()
            End Sub)
            Assert.Equal("应收 200", loaded)
            Assert.Equal({"Z1 Y1 仓储费 0 300"}, Rows("select AccountNo, BillNo, FeeType, Credit, Debit from Fee"))
            ' The list is read again after a delete.
            f.DataGrid2.Select(0)
            Assert.Equal({"是否确定删除？", "删除成功！"}, Click(AddressOf f.B_FeeDelete.PerformClick))
            ' The grid is empty after the delete, while the Fee row stays in the table with Isdel
            ' 1.
            Assert.Equal(0, CType(f.DataGrid2.DataSource, DataTable).Rows.Count)
        End Using
        Assert.Equal({"1"}, Rows("select Isdel from Fee"))
    End Sub

    <Fact>
    Public Sub OrderListSearchesByFieldsAndDatesAndDeletesWithTheGoods()
        ' DD001 and DD003 belong to 华联商贸. The 录入 times are Nov 30 2025 08:00, one hour ago and Dec
        ' 31 2024 10:00. The 预计入库 dates are Dec 20 2026, Jan 5 2027 and Nov 15 2026.
        Order("DD001", "Y1", "华联商贸", 5000, #11/30/2025 8:00:00 AM#, #12/20/2026 9:30:00 AM#)
        Order("DD002", "Y2", "东方物流", 800, Now.AddHours(-1), #1/5/2027#)
        Order("DD003", "Y3", "华联商贸", 900, #12/31/2024 10:00:00 AM#, #11/15/2026#)
        ' K300 is on DD001 and K310 is on DD003. So "K3" finds both orders and "G1" finds only
        ' DD002, which shows the goods number matches on part of its text.
        db.Update("insert into Goods (BillNo, OrderNo, GoodsNo, GoodsName) values ('Y2','DD002','G100','可乐'),('Y3','DD003','H200','冰箱'),('Y1','DD001','K300','灯'),('Y3','DD003','K310','灯')")
        Using boxes As New Dialogs, f As New FormAccount
            f.Show()
            ' Each search starts from a cleared form, fills one condition, and returns "count:
            ' order numbers" from column 2 of the grid.
            Dim search = Function(fill As Action) As String
                             f.B_Clear.PerformClick()
                             fill()
                             f.B_Search.PerformClick()
                             Return f.T_Count.Text & ": " & Listed(f.DataGrid1, 2)
                         End Function
            ' The partial name 华联 matches both orders of 华联商贸.
            Assert.Equal("2: DD001 DD003", search(Sub() f.B_Customer.Text = "华联"))
            Assert.Equal("1: DD001", search(Sub() f.T_Value.Text = "5000"))
            Assert.Equal("1: DD002", search(Sub() f.T_GoodsNo.Text = "G1"))
            Assert.Equal("2: DD001 DD003", search(Sub() f.T_GoodsNo.Text = "K3"))
            ' 预计入库 across a year's end, 录入 across months, and to now when no end is given.
            Assert.Equal("2: DD001 DD002", search(Sub()
                f.DateEdit1.DateTime = #12/1/2026#
                f.DateEdit2.DateTime = #1/31/2027#
            End Sub))
            ' The 23:59:59 end keeps DD001, entered at 08:00 on Nov 30 2025. DD003, entered Dec 31
            ' 2024, falls at the start of the range.
            Assert.Equal("2: DD001 DD003", search(Sub()
                f.DateEdit9.DateTime = #12/31/2024#
                f.DateEdit10.DateTime = #11/30/2025# : f.TimeEdit10.Text = "23:59:59"
            End Sub))
            ' With only a start of yesterday, the range runs to now and catches DD002, entered an
            ' hour ago.
            Assert.Equal("1: DD002", search(Sub() f.DateEdit9.DateTime = Today.AddDays(-1)))
            search(Sub() f.T_GoodsName.Text = "没有")
            ' This is the first box of the Dialogs, which is why the later check skips one text.
            Assert.Equal({"请检查货物名称输入是否正确，没有找到满足该条件的订单"}, boxes.Texts)
            ' ReShow lists all three orders in table order, so row 1 is DD002.
            f.B_ReShow.PerformClick()
            f.DataGrid1.CurrentRowIndex = 1
            Dim opened As String = ""
            ' Amend opens FormAccountInfo for the current row. OnForm reads the order number and
            ' customer, then closes the form so the amend call returns.
            boxes.OnForm = Sub(o)
                               opened = CType(o, FormAccountInfo).T_OrderNo.Text & " " & CType(o, FormAccountInfo).B_Customer.Text
                               o.Close()
                           End Sub
            f.B_amend.PerformClick()
            Assert.Equal("DD002 C102/东方物流", opened)
            f.DataGrid1.Select(1)
            f.B_Delete.PerformClick()
            Assert.Equal({"是否确定删除？", "删除成功！"}, boxes.Texts.Skip(1))
            ' T_Count is updated after the delete, dropping from 3 to 2.
            Assert.Equal("2", f.T_Count.Text)
            ' Sorted by a column, the first row shown is DD003.
            CType(f.DataGrid1.DataSource, DataTable).DefaultView.Sort = "订单编号 DESC"
            ' After the sort, the delete follows the row shown first, DD003, not the table's first
            ' row DD001, as the Isdel values below confirm.
            f.DataGrid1.Select(0)
            f.B_Delete.PerformClick()
        End Using
        Assert.Equal({"DD001 0", "DD002 1", "DD003 1"}, Rows("select OrderNo, Isdel from StorageOrder"))
        ' Deleting an order also marks its goods: G100 of DD002, and H200 and K310 of DD003. K300
        ' of the kept DD001 stays 0.
        Assert.Equal({"G100 1", "H200 1", "K300 0", "K310 1"}, Rows("select GoodsNo, Isdel from Goods"))
    End Sub

    <Fact>
    Public Sub OrderImportSavesTheRowsOfKnownCustomers()
        Using f As New FormBatchLoad
            f.Show()
            ' DD105 leaves its weight, volume, value, salesman and remark empty.
            Pick(f, f.B_OrderPathway, Sheet(OrderHead, "DD101,华联商贸,按体积,20,500,4.5,8000,2026-12-22 10:00:00,2027-02-01,张三,one", "DD102,东方物流,按天数,30,600,6,9000,2027-01-05,2027-03-01,李四,two",
                                             "DD105,东方物流,按天数,3,,,,2027-01-05,2027-03-01,,"))
            f.b_preview.PerformClick()
            ' The preview counts only data rows: the three below the header.
            Assert.Equal("3", f.T_Count.Text)
            Assert.Equal({"导入成功"}, Click(AddressOf f.B_LoadOrder.PerformClick))
            ' An unknown customer stops the import before any row is saved, and is named.
            Pick(f, f.B_OrderPathway, Sheet(OrderHead, "DD103,东方物流,按重量,5,50,1,100,2027-01-10,2027-01-20,李四,ok", "DD104,无此客户,按重量,5,50,1,100,2027-01-10,2027-01-20,李四,bad"))
            f.b_preview.PerformClick()
            ' The unknown name is listed with a trailing "/".
            Assert.Equal({"请检查以下客户名称： 无此客户/"}, Click(AddressOf f.B_LoadOrder.PerformClick))
        End Using
        ' Bill numbers Y30000001 to Y30000003 follow the row order. Dates without a time get
        ' 00:00:00. DD105's empty numbers are saved as 0 and its empty salesman and remark as
        ' empty text, hence the trailing spaces.
        Assert.Equal({"未入库 Y30000001 C101 按体积 20 4.5 500 8000 2026-12-22 10:00:00 2027-02-01 00:00:00 张三 one", "未入库 Y30000002 C102 按天数 30 6 600 9000 2027-01-05 00:00:00 2027-03-01 00:00:00 李四 two",
                      "未入库 Y30000003 C102 按天数 3 0 0 0 2027-01-05 00:00:00 2027-03-01 00:00:00  "},
                     Rows("select Tag, BillNo, CompanyCode, FeeWay, Amount, Vol, weight, GoodsValue, RArriveDate, InvalidationDate, SalePerson, Memo from StorageOrder"))
        ' The imported orders also appear in the order list.
        Using boxes As New Dialogs, list As New FormAccount
            list.Show()
            list.B_ReShow.PerformClick()
            Assert.Equal("DD101 DD102 DD105", Listed(list.DataGrid1, 2))
        End Using
    End Sub

    <Fact>
    Public Sub GoodsImportSavesTheGoodsOfKnownOrdersAndListsTheOthers()
        ' The goods of DD101 take this order's bill number Y7, as the final row shows.
        Order("DD101", "Y7", "华联商贸", 100, Now, Now)
        Using f As New FormBatchLoad
            f.Show()
            Pick(f, f.B_GoodsPathway, Sheet(GoodsHead, "DD101,G101,饮料,食品,饮料,10,件,200,2,1,2,3,XH-1,红,YS-1,广州,纸箱,12,2026-11-01",
                "DD999,G103,无单货,电器,小家电,1,件,1,1,1,1,1,XH-3,黑,YS-3,上海,袋,1,2026-01-01"))
            f.b_preview1.PerformClick()
            Assert.Equal("2", f.T_Count1.Text)
            ' The known row is saved first and reported with 导入成功. The unknown order DD999 is then
            ' named in a second box rather than stopping the import.
            Assert.Equal({"导入成功", "请检查以下订单编号： DD999/"}, Click(AddressOf f.B_LoadGoods.PerformClick))
            ' A row with an empty cell stops the import before the good row above it is saved.
            Pick(f, f.B_GoodsPathway, Sheet(GoodsHead, "DD101,G104,果汁,食品,饮料,5,件,50,1,1,1,1,XH-4,黄,YS-4,广州,纸箱,12,2026-11-01",
                "DD101,G105,汽水,食品,饮料,5,件,,1,1,1,1,XH-5,绿,YS-5,广州,纸箱,12,2026-11-01"))
            f.b_preview1.PerformClick()
            Assert.Equal({"导入文件内容格式有错误"}, Click(AddressOf f.B_LoadGoods.PerformClick))
        End Using
        ' Only G101 is in Goods, so G104, though valid, was not saved. It is stored as 未入库, with
        ' its production date given a 00:00:00 time.
        Assert.Equal({"Y7 未入库 G101 饮料 10 件 200 2 1 2 3 XH-1 红 YS-1 广州 纸箱 12 2026-11-01 00:00:00"},
                     Rows("select BillNo, GoodsState, GoodsNo, GoodsType2, Amount, Units, Weight, vol, Length, Width, Height, Type, Color, Mode, ProducePlace, Packaging, ShelfLife, ProduceDate from Goods"))
    End Sub

    <Fact>
    Public Sub ImportRefusesAFileOfTheOtherKindAndAnEmptyPathOrPreview()
        Using f As New FormBatchLoad
            f.Show()
            ' Each path box checks the header of the chosen sheet, so a sheet of the other kind is
            ' refused, and both boxes stay empty, as the next assertion shows.
            Assert.Equal({"选择导入文件不正确"}, Pick(f, f.B_OrderPathway, Sheet(GoodsHead, "DD101,G101")))
            Assert.Equal({"选择导入文件不正确"}, Pick(f, f.B_GoodsPathway, Sheet(OrderHead, "DD101,华联商贸")))
            Assert.Equal("", f.B_OrderPathway.Text & f.B_GoodsPathway.Text)
            ' The preview with no path gives the first box. The load with no preview gives the
            ' second.
            Assert.Equal({"路径不能为空", "请先预览后再导入"}, Click(Sub()
                f.b_preview.PerformClick()
                f.B_LoadOrder.PerformClick()
            End Sub))
        End Using
    End Sub
End Class
