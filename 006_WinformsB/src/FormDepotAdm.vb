''' <summary>
''' Storage-location map: areas (AreaInfo) and locations (DepotInfo) drawn at their X, Y with their
''' Width and Length; dragging moves a box and saves its place, dragging its bottom-right corner
''' saves its size. Also the picker: ShowDialog returns Yes with Depotcode (and SalverNo when a
''' pallet was chosen).
''' </summary>
Public Class FormDepotAdm
    Public SalverNo As String = ""
    Public Depotcode As String = ""
    ''' <summary>
    ''' Box_MouseDown and Box_MouseUp compare a box's row Table with dtArea and dtDepot to tell area
    ''' boxes from location boxes, so these must be the tables that the current boxes were built
    ''' from.
    ''' </summary>
    Dim dtArea As DataTable
    Dim dtDepot As DataTable
    ''' <summary>
    ''' Holds every pallet; SelectDepot filters it by DepotNo instead of querying again.
    ''' </summary>
    Dim dtSalver As DataTable
    ''' <summary>
    ''' The highlighted location box, whose row the context-menu handlers read; ShowMap leaves it
    ''' Nothing until a location is selected again.
    ''' </summary>
    Dim selLabel As Label
    ' 0 no drag, 1 moving, 2 resizing
    Dim dragMode As Integer
    ''' <summary>
    ''' Taken in the box's own client coordinates at MouseDown; a move shifts the box by the mouse's
    ''' offset from this point.
    ''' </summary>
    Dim dragStart As Point
    ''' <summary>
    ''' A resize adds the mouse offset to this size, not to the current size.
    ''' </summary>
    Dim startSize As Size
    ''' <summary>
    ''' Set by the first MouseMove that changes the point; MouseUp saves only when it is set, so a
    ''' plain click writes nothing.
    ''' </summary>
    Dim moved As Boolean
    ''' <summary>
    ''' Floating coordinate tip, made on the first move step and disposed at MouseUp.
    ''' </summary>
    Dim fxy As frmXY

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
    End Sub

    Private Sub FormDepotAdm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowMap()
    End Sub

    ' Redraws the map; the location selected before stays selected if it is still there.
    Private Sub ShowMap()
        Dim selNo As String = ""
        If Not selLabel Is Nothing Then selNo = CType(selLabel.Tag, DataRow)("DepotNo")
        selLabel = Nothing
        L_Depot.Text = "库位："
        LB_Salver.Items.Clear()
        Panel1.Controls.Clear()
        Dim DepotInfoDB As New DataAccessB.DepotInfoDB
        dtDepot = DepotInfoDB.GetList("")
        dtArea = DepotInfoDB.GetAreaInfo("")
        dtSalver = DepotInfoDB.GetSalver("")
        DepotInfoDB = Nothing
        Dim dr As DataRow
        ' Locations are added first so that they lie above the areas.
        For Each dr In dtDepot.Rows
            ' The row goes into Tag so the handlers can find its id and its table.
            Dim lb As Label = AddBox(dr, dr("DepotName"), dr("X"), dr("Y"), dr("Width"), dr("Length"), Color.SkyBlue)
            lb.TextAlign = ContentAlignment.MiddleCenter
            lb.ContextMenu = CM_Depot
            If dr("DepotNo") = selNo Then SelectDepot(lb)
        Next
        ' Newer areas lie above older ones.
        For i As Integer = dtArea.Rows.Count - 1 To 0 Step -1
            dr = dtArea.Rows(i)
            ' Color.FromName gives a colour that is not a known colour for a name it does not
            ' recognise, so such names fall back to LightYellow.
            Dim c As Color = Color.FromName(dr("color"))
            If Not c.IsKnownColor Then c = Color.LightYellow
            AddBox(dr, dr("areaName"), dr("x"), dr("y"), dr("width"), dr("length"), c)
        Next
    End Sub

    Private Function AddBox(ByVal dr As DataRow, ByVal text As String, ByVal x As Object, ByVal y As Object, ByVal w As Object, ByVal h As Object, ByVal c As Color) As Label
        Dim lb As New Label
        lb.Tag = dr
        lb.Text = text
        lb.BackColor = c
        lb.BorderStyle = BorderStyle.FixedSingle
        ' Stored X, Y are content coordinates, and AutoScrollPosition is zero or negative. For
        ' example, X 300 with the panel scrolled 100 across gives Left 200.
        lb.SetBounds(Val(x) + Panel1.AutoScrollPosition.X, Val(y) + Panel1.AutoScrollPosition.Y, Val(w), Val(h))
        ' Areas and locations share these three handlers.
        AddHandler lb.MouseDown, AddressOf Box_MouseDown
        AddHandler lb.MouseMove, AddressOf Box_MouseMove
        AddHandler lb.MouseUp, AddressOf Box_MouseUp
        Panel1.Controls.Add(lb)
        Return lb
    End Function

    ' Highlights a location and lists its pallets.
    Private Sub SelectDepot(ByVal lb As Label)
        ' Only location boxes are ever selected, so SkyBlue is always the right colour to restore.
        If Not selLabel Is Nothing Then selLabel.BackColor = Color.SkyBlue
        selLabel = lb
        lb.BackColor = Color.Orange
        Dim no As String = CType(lb.Tag, DataRow)("DepotNo")
        L_Depot.Text = "库位：" & no
        LB_Salver.Items.Clear()
        Dim dr As DataRow
        For Each dr In dtSalver.Rows
            If dr("DepotNo") = no Then LB_Salver.Items.Add(dr("SalverNo"))
        Next
    End Sub

    Private Function OnCorner(ByVal lb As Label, ByVal e As MouseEventArgs) As Boolean
        ' The last 8 pixels each way form the corner: a 100×50 box needs e.X >= 92 and e.Y >= 42.
        Return e.X >= lb.Width - 8 And e.Y >= lb.Height - 8
    End Function

    Private Sub Box_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim lb As Label = sender
        ' Selection happens for any button, so a right-click selects the location before CM_Depot
        ' opens.
        If CType(lb.Tag, DataRow).Table Is dtDepot Then SelectDepot(lb)
        If e.Button <> MouseButtons.Left Then Exit Sub
        dragStart = e.Location
        startSize = lb.Size
        moved = False
        If OnCorner(lb, e) Then dragMode = 2 Else dragMode = 1
    End Sub

    Private Sub Box_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim lb As Label = sender
        If dragMode = 0 Then
            ' With no drag, only the cursor changes, to show whether a press would resize or move.
            If OnCorner(lb, e) Then lb.Cursor = Cursors.SizeNWSE Else lb.Cursor = Cursors.SizeAll
            Exit Sub
        End If
        ' MouseMove can fire without movement; skipping it keeps a click from counting as a drag.
        If e.Location = dragStart Then Exit Sub
        moved = True
        If dragMode = 2 Then
            ' The box's origin stays put, so the width is the start width plus the mouse offset:
            ' 100 wide, pressed at X 95, mouse at 130 gives 135. Both sides are at least 10.
            lb.Size = New Size(Math.Max(startSize.Width + e.X - dragStart.X, 10), Math.Max(startSize.Height + e.Y - dragStart.Y, 10))
            Exit Sub
        End If
        ' The lower bound equals content coordinate 0, so a box cannot be dragged above or left of
        ' the content's origin.
        lb.Location = New Point(Math.Max(lb.Left + e.X - dragStart.X, Panel1.AutoScrollPosition.X), Math.Max(lb.Top + e.Y - dragStart.Y, Panel1.AutoScrollPosition.Y))
        If fxy Is Nothing Then
            fxy = New frmXY
            fxy.StartPosition = FormStartPosition.Manual
        End If
        ' MousePosition is in screen coordinates; the tip sits 16 pixels below and right of the
        ' pointer.
        fxy.Location = New Point(MousePosition.X + 16, MousePosition.Y + 16)
        fxy.Label1.Text = "X:" & lb.Left - Panel1.AutoScrollPosition.X
        fxy.Label2.Text = "Y:" & lb.Top - Panel1.AutoScrollPosition.Y
        If Not fxy.Visible Then fxy.Show(Me)
    End Sub

    Private Sub Box_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim lb As Label = sender
        ' Copied first because dragMode is cleared at once, which returns MouseMove to cursor-only
        ' behaviour.
        Dim mode As Integer = dragMode
        dragMode = 0
        If Not fxy Is Nothing Then
            fxy.Hide()
            fxy.Dispose()
            fxy = Nothing
        End If
        If Not moved Then Exit Sub
        moved = False
        Dim dr As DataRow = lb.Tag
        Dim DepotInfoDB As New DataAccessB.DepotInfoDB
        If mode = 1 Then
            ' Removing the scroll offset turns the position back into content coordinates, the
            ' inverse of AddBox.
            Dim x As String = lb.Left - Panel1.AutoScrollPosition.X
            Dim y As String = lb.Top - Panel1.AutoScrollPosition.Y
            ' Only the database is written; the box already shows the new place, and the next
            ' ShowMap reads it back.
            If dr.Table Is dtArea Then DepotInfoDB.SaveAreaPosition(dr("id"), x, y) Else DepotInfoDB.SavePosition(dr("id"), x, y)
        ElseIf mode = 2 Then
            If dr.Table Is dtArea Then DepotInfoDB.SaveAreaSize(dr("id"), lb.Width, lb.Height) Else DepotInfoDB.SaveSize(dr("id"), lb.Width, lb.Height)
        End If
        DepotInfoDB = Nothing
    End Sub

    Private Sub MI_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Edit.Click
        Dim FormEx As New FormDepotInfo
        ' Opens FormDepotInfo on the selected location's id; the map is redrawn only on Yes.
        FormEx.l_id.Text = CType(selLabel.Tag, DataRow)("id")
        If FormEx.ShowDialog() = DialogResult.Yes Then ShowMap()
    End Sub

    Private Sub MI_AddSalver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_AddSalver.Click
        Dim FormEx As New FormSalverInfo
        FormEx.T_depotNo.Text = CType(selLabel.Tag, DataRow)("DepotNo")
        If FormEx.ShowDialog() = DialogResult.Yes Then ShowMap()
    End Sub

    Private Sub MI_Cargo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Cargo.Click
        Dim FormEx As New FormCargoInfo
        FormEx.l_id.Text = CType(selLabel.Tag, DataRow)("id")
        ' The result is ignored and the map is not redrawn.
        FormEx.ShowDialog()
        FormEx.Dispose()
    End Sub

    Private Sub MI_EditSalver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_EditSalver.Click
        If LB_Salver.SelectedIndex < 0 Then Exit Sub
        Dim FormEx As New FormSalverInfo
        ' The pallet is identified by its number from the list.
        FormEx.t_code.Text = LB_Salver.SelectedItem
        If FormEx.ShowDialog() = DialogResult.Yes Then ShowMap()
    End Sub

    Private Sub B_AddDepot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_AddDepot.Click
        Dim FormEx As New FormDepotInfo
        If FormEx.ShowDialog() = DialogResult.Yes Then ShowMap()
    End Sub

    Private Sub B_AddArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_AddArea.Click
        Dim areaName As String = InputBox("请输入区域名称：", "新增区域")
        ' InputBox returns "" on Cancel, so cancelling and an empty name both stop here.
        If areaName.Length = 0 Then Exit Sub
        Dim DepotInfoDB As New DataAccessB.DepotInfoDB
        ' A new area starts at 10,10, 150 wide and 200 long, in LightYellow; the second value is
        ' the current area count plus one.
        DepotInfoDB.SaveArea("", dtArea.Rows.Count + 1, areaName, "10", "10", "150", "200", "LightYellow", "")
        DepotInfoDB = Nothing
        ShowMap()
    End Sub

    ' A pallet chosen in the list gives SalverNo and its location; otherwise the selected location.
    Private Sub B_Choose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Choose.Click
        If selLabel Is Nothing Then
            MsgBox("请选择库位或货架/托盘！")
            Exit Sub
        End If
        If LB_Salver.SelectedIndex >= 0 Then SalverNo = LB_Salver.SelectedItem
        Depotcode = CType(selLabel.Tag, DataRow)("DepotNo")
        ' Setting DialogResult closes the modal form, and ShowDialog returns Yes.
        Me.DialogResult = DialogResult.Yes
    End Sub

    Private Sub LB_Salver_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Salver.DoubleClick
        If LB_Salver.SelectedIndex >= 0 Then B_Choose_Click(sender, e)
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        ' Closing a modal form this way makes ShowDialog return Cancel.
        Me.Close()
    End Sub
End Class
