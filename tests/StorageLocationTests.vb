Imports System.Reflection
Imports StorageWinFormA
Imports WinformsB

' 储位可视化管理: the location map with its location, pallet and goods dialogs, and the map as a picker.
Public Class StorageLocationTests
    ''' <summary>
    ''' Each test gets a fresh database with the administrator logged in.
    ''' </summary>
    Public Sub New()
        Session.Start()
    End Sub

    ' Runs open, which shows a modal T, and fill on that form once it shows; a form fill leaves open is closed.
    Private Shared Sub Open(Of T As Form)(ByVal boxes As Dialogs, ByVal open As Action, ByVal fill As Action(Of T))
        ' fill runs in a queued call, not on this stack, so its exception is kept here and
        ' rethrown after open returns, letting asserts inside fill fail the test.
        Dim failure As Exception = Nothing
        ' Forms already open are listed so only a newly shown one is filled; done limits filling
        ' to the first such form, so message boxes or pickers that fill itself opens are left to
        ' Dialogs.
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList(), done As Boolean
        boxes.OnForm = Sub(f)
            If done OrElse before.Contains(f) Then Return
            done = True
            ' BeginInvoke delays fill until the modal form's message loop is running.
            f.BeginInvoke(New MethodInvoker(Sub()
                Try
                    fill(f)
                Catch ex As Exception
                    failure = ex
                Finally
                    ' A form that closed itself or set a DialogResult is left alone; any other is
                    ' closed, since the modal open would otherwise never return.
                    If Not f.IsDisposed AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then f.Close()
                End Try
            End Sub))
        End Sub
        ' open blocks until the modal form closes.
        open()
        ' Cleared so later forms do not reach this handler.
        boxes.OnForm = Nothing
        If failure IsNot Nothing Then Throw failure
    End Sub

    ' Areas A区 and B区, then locations 1 and 2 in A区 and 3 in B区, each made with its pallet n/1.
    Private Shared Sub MakeMap(ByVal map As FormDepotAdm, ByVal boxes As Dialogs)
        For Each a As String In {"A区", "B区"}
            ' The area dialog is a plain Form; its first TextBox takes the name and its
            ' AcceptButton saves.
            Open(Of Form)(boxes, AddressOf map.B_AddArea.PerformClick, Sub(f)
                f.Controls.OfType(Of TextBox)().First().Text = a
                f.AcceptButton.PerformClick()
            End Sub)
        Next
        ' Each entry is x, y and area; numbers 1, 2 and 3 are issued by the form itself.
        For Each d As String() In {({"350", "200", "A区"}), ({"450", "60", "A区"}), ({"60", "60", "B区"})}
            Open(Of FormDepotInfo)(boxes, AddressOf map.B_AddDepot.PerformClick, Sub(f)
                f.t_x.Text = d(0)
                f.t_y.Text = d(1)
                f.T_area.Text = d(2)
                f.B_Save.PerformClick()
            End Sub)
        Next
    End Sub

    Private Shared Function Box(ByVal map As FormDepotAdm, ByVal text As String) As Control
        ' Each area or location is a control in Panel1 whose Text is its name; First throws if
        ' none matches.
        Return map.Panel1.Controls.Cast(Of Control).First(Function(c) c.Text = text)
    End Function

    ' The map's boxes, top first, as "text x,y,w,h".
    Private Shared Function Drawn(ByVal map As Form) As String()
        ' Controls are listed in z-order, so the topmost box comes first.
        Return CType(map, FormDepotAdm).Panel1.Controls.Cast(Of Control).Select(Function(c) c.Text & " " & c.Left & "," & c.Top & "," & c.Width & "," & c.Height).ToArray()
    End Function

    Private Shared Sub Raise(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        ' The mouse and click handlers are protected on Control, so reflection raises them as a
        ' user action would.
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ' A right click on a location, which selects it for the context menu.
    Private Shared Sub Pick(ByVal map As FormDepotAdm, ByVal text As String)
        ' (5,5) lies inside the 40×40 box.
        Raise(Box(map, text), "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
    End Sub

    ' Drags a box with the left button from (x, y) by (dx, dy); gives what the X/Y strip showed, if it showed.
    Private Shared Function Drag(ByVal c As Control, ByVal x As Integer, ByVal y As Integer, ByVal dx As Integer, ByVal dy As Integer) As String
        Raise(c, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
        Raise(c, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, x + dx, y + dy, 0))
        ' The strip is read between move and up because it shows only while a box moves; after the
        ' up it must be gone.
        Dim strip As frmXY = Application.OpenForms.OfType(Of frmXY)().FirstOrDefault()
        Dim shown As String = If(strip Is Nothing, Nothing, strip.Label1.Text & " " & strip.Label2.Text)
        Raise(c, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, x + dx, y + dy, 0))
        Assert.Empty(Application.OpenForms.OfType(Of frmXY)())
        Return shown
    End Function

    Private Shared Function Rows(ByVal sql As String) As String()
        Return TestDb.Query(sql).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
    End Function

    Private Shared Function Salvers() As String()
        Return Rows("select DepotNo||' '||SalverNo||' '||SalverName||' '||Isdel from SalverInfo order by Id")
    End Function

    <Fact>
    Public Sub MapFromTheMenuShowsAreasAndLocationsWhereTheyWereDraggedAndSized()
        ' Every yes/no prompt is answered No.
        Using boxes As New Dialogs(DialogResult.No), main As New FormMain
            main.Show()
            ' The map is built on its own form and closed, so the menu's map below must load
            ' everything from the database.
            Using map As New FormDepotAdm
                map.Show()
                MakeMap(map, boxes)
                map.Close()
            End Using
            Dim seen As String() = Nothing
            ' MenuItem20 opens the map modally; the layout is taken before any drag.
            Open(Of FormDepotAdm)(boxes, AddressOf main.MenuItem20.PerformClick, Sub(map)
                seen = Drawn(map)
                ' Grabbing inside the box moves it: 3号库位 at 60,60 moved by (20,10) lands at 80,70,
                ' which the strip shows.
                Assert.Equal("X:80 Y:70", Drag(Box(map, "3号库位"), 5, 5, 20, 10))
                ' Grabbing at (38,38), near the corner of the 40×40 box, resizes instead: 40+12 =
                ' 52 wide and 40+22 = 62 high, with no strip.
                Assert.Null(Drag(Box(map, "3号库位"), 38, 38, 12, 22))
                ' A区 at 10,10 moved by (290,40) lands at 300,50.
                Assert.Equal("X:300 Y:50", Drag(Box(map, "A区"), 5, 5, 290, 40))
                ' (198,148) is the corner of the 200×150 area, so it grows to 250×180.
                Assert.Null(Drag(Box(map, "A区"), 198, 148, 50, 30))
                map.B_Exit.PerformClick()
            End Sub)
            ' Locations lie above areas; the newer area lies above the older.
            Assert.Equal({"3号库位 60,60,40,40", "2号库位 450,60,40,40", "1号库位 350,200,40,40", "B区 10,10,200,150", "A区 10,10,200,150"}, seen)
            Open(Of FormDepotAdm)(boxes, AddressOf main.MenuItem20.PerformClick, Sub(map) seen = Drawn(map))
            ' The reopened map shows the moved and resized boxes, so the drags were stored.
            Assert.Equal({"3号库位 80,70,52,62", "2号库位 450,60,40,40", "1号库位 350,200,40,40", "B区 10,10,200,150", "A区 300,50,250,180"}, seen)
            ' The only message is the prompt after each save.
            Assert.Empty(boxes.Texts.Where(Function(t) t <> "保存成功，是否继续使用窗口？"))
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub LocationIsAddedWithItsPalletEditedAndDeletedAndBadInputIsRefused()
        Using boxes As New Dialogs(DialogResult.No), map As New FormDepotAdm
            map.Show()
            MakeMap(map, boxes)
            ' Each new location comes with pallet n/1 named n/1托盘 and Isdel 0.
            Assert.Equal({"1 1/1 1/1托盘 0", "2 2/1 2/1托盘 0", "3 3/1 3/1托盘 0"}, Salvers())
            ' AdminCode keeps the last location number issued.
            Assert.Equal({"3"}, Rows("select Code from AdminCode where CodeType='DepotNo'"))
            boxes.Texts.Clear()
            Open(Of FormDepotInfo)(boxes, AddressOf map.B_AddDepot.PerformClick, Sub(f)
                ' The dialog suggests the next number, 4, and its name.
                Assert.Equal({"4", "4号库位"}, {f.t_code.Text, f.t_name.Text})
                ' Code 2 is taken, then the name is left empty; both saves are refused, and Exit
                ' leaves without a location 4.
                f.t_code.Text = "2"
                f.B_Save.PerformClick()
                f.t_name.Text = ""
                f.B_Save.PerformClick()
                f.B_Exit.PerformClick()
            End Sub)
            Assert.Equal({"该库位编号已存在!", "请输入库位名称！"}, boxes.Texts)
            Pick(map, "2号库位")
            Open(Of FormDepotInfo)(boxes, AddressOf map.MI_Edit.PerformClick, Sub(f)
                ' Editing loads the stored number, position and area into the dialog.
                Assert.Equal({"2", "450", "60", "A区", "1"}, {f.t_code.Text, f.t_x.Text, f.t_y.Text, f.T_area.Text, f.T_NowNum.Text})
                f.t_name.Text = "二号库位"
                f.B_Save.PerformClick()
            End Sub)
            Pick(map, "1号库位")
            Open(Of FormDepotInfo)(boxes, AddressOf map.MI_Edit.PerformClick, Sub(f) f.b_del.PerformClick())
            ' The deleted box leaves the map and the renamed one shows its new text.
            Assert.Equal({"3号库位", "二号库位", "B区", "A区"}, map.Panel1.Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray())
            ' Deletion sets Isdel on the DepotInfo row rather than removing it, and location 1's
            ' pallet row stays.
            Assert.Equal({"1 1", "2 0", "3 0"}, Rows("select DepotNo||' '||Isdel from DepotInfo order by Id"))
            Assert.Equal(3, Salvers().Length)
            Assert.Equal("删除成功！", boxes.Texts.Last())
        End Using
    End Sub

    <Fact>
    Public Sub PalletIsAddedWithItsSuggestedNumberEditedAndDeletedAndAUsedNumberIsRefused()
        Using boxes As New Dialogs(DialogResult.No), map As New FormDepotAdm
            map.Show()
            MakeMap(map, boxes)
            boxes.Texts.Clear()
            Pick(map, "3号库位")
            Open(Of FormSalverInfo)(boxes, AddressOf map.MI_AddSalver.PerformClick, Sub(f)
                ' The suggestion follows the location's last pallet: 3/1 gives 3/2.
                Assert.Equal({"3/2", "3/2", "3"}, {f.t_code.Text, f.t_name.Text, f.T_depotNo.Text})
                ' 1/1 belongs to location 1 and is refused; 3/2 is then saved.
                f.t_code.Text = "1/1"
                f.B_Save.PerformClick()
                f.t_code.Text = "3/2"
                f.B_Save.PerformClick()
            End Sub)
            Assert.Equal({"3/1", "3/2"}, map.LB_Salver.Items.Cast(Of String).ToArray())
            map.LB_Salver.SelectedItem = "3/2"
            Open(Of FormSalverInfo)(boxes, AddressOf map.MI_EditSalver.PerformClick, Sub(f)
                ' On edit, the other pallet's number 3/1 is refused, and the pallet is then
                ' renumbered 3/9 with a new name.
                f.t_code.Text = "3/1"
                f.B_Save.PerformClick()
                f.t_code.Text = "3/9"
                f.t_name.Text = "九号托盘"
                f.B_Save.PerformClick()
            End Sub)
            Assert.Equal({"3/1", "3/9"}, map.LB_Salver.Items.Cast(Of String).ToArray())
            map.LB_Salver.SelectedItem = "3/9"
            ' Deleting removes 3/9 from the list while its SalverInfo row stays with Isdel 1.
            Open(Of FormSalverInfo)(boxes, AddressOf map.MI_EditSalver.PerformClick, Sub(f) f.b_del.PerformClick())
            Assert.Equal({"3/1"}, map.LB_Salver.Items.Cast(Of String).ToArray())
            Assert.Equal("3 3/9 九号托盘 1", Salvers().Last())
            ' Successful pallet saves add no message here.
            Assert.Equal({"该货架/托盘编号已存在!", "该货架/托盘编号已存在!", "删除成功！"}, boxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub CargoShowsTheGoodsDispatchedOrInStockOnTheLocationsPallets()
        Dim db As New DBOP.DBOPA
        ' No, pallet, dispatched, in, out: only G1 and G2 are on location 3 and not yet out.
        For Each g As Object() In {({"G1", "3/1", 1, 0, 0}), ({"G2", "3/1", 1, 1, 0}), ({"G3", "3/1", 1, 1, 1}), ({"G4", "3/1", 0, 0, 0}), ({"G5", "1/1", 1, 1, 0})}
            ' The array fills the five ? parameters in order.
            db.Update("insert into Goods (OrderNo,GoodsNo,GoodsName,StorageNo,AttemperFlag,InFlag,OutFlag) values ('A001',?,'螺丝',?,?,?,?)", g)
        Next
        Using boxes As New Dialogs(DialogResult.No), map As New FormDepotAdm
            map.Show()
            MakeMap(map, boxes)
            Pick(map, "3号库位")
            Dim shown As New List(Of String)
            Open(Of FormCargoInfo)(boxes, AddressOf map.MI_Cargo.PerformClick, Sub(f)
                ' The first pass shows the list as opened and the second after B_Clear; both must
                ' match.
                For Each show As Action In {Sub() Return, AddressOf f.B_Clear.PerformClick}
                    show()
                    f.DG.Refresh()
                    shown.Add(f.t_code.Text & " " & f.T_area.Text & " " & f.T_NowNum.Text & ": " & String.Join(" ", CType(f.DG.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("货品") & "/" & r("是否入库"))))
                Next
                f.B_Exit.PerformClick()
            End Sub)
            ' G1, dispatched but not in, shows 未入库 and G2 shows 已入库. G3 is out, G4 not dispatched
            ' and G5 on location 1, so they are absent. G2 is listed before G1.
            Assert.Equal({"3 B区 1: G2/螺丝/已入库 G1/螺丝/未入库", "3 B区 1: G2/螺丝/已入库 G1/螺丝/未入库"}, shown)
        End Using
    End Sub

    <Fact>
    Public Sub PickerReturnsThePalletOrTheLocationChosen()
        Using boxes As New Dialogs(DialogResult.No), map As New FormDepotAdm
            map.Show()
            MakeMap(map, boxes)
            map.Close()
            boxes.Texts.Clear()
            Dim picked As New List(Of String)
            ' The first way clicks B_Choose with nothing picked, which is refused, then
            ' double-clicks pallet 3/1 of location 3; the second picks location 2 and chooses with
            ' no pallet.
            For Each choose As Action(Of FormDepotAdm) In {
                    Sub(m As FormDepotAdm)
                        m.B_Choose.PerformClick()
                        Pick(m, "3号库位")
                        m.LB_Salver.SelectedItem = "3/1"
                        Raise(m.LB_Salver, "OnDoubleClick", EventArgs.Empty)
                    End Sub,
                    Sub(m As FormDepotAdm)
                        Pick(m, "2号库位")
                        m.B_Choose.PerformClick()
                    End Sub}
                Using picker As New FormDepotAdm
                    ' T is inferred as FormDepotAdm from choose; ShowDialog's result is recorded.
                    Open(boxes, Sub() picked.Add(picker.ShowDialog().ToString()), choose)
                    picked.Add(picker.Depotcode & " " & picker.SalverNo)
                End Using
            Next
            ' The pallet way gives location and pallet, and the location way an empty SalverNo.
            Assert.Equal({"Yes", "3 3/1", "Yes", "2 "}, picked)
            Assert.Equal({"请选择库位或货架/托盘！"}, boxes.Texts)
        End Using
    End Sub
End Class
