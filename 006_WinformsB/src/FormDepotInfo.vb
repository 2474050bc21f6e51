''' <summary>
''' Form for creating or editing one depot record, with mode set by l_id.Text: empty means new,
''' otherwise that id is loaded. Load either fetches a fresh code from AdminCodeDB or fills the text
''' boxes from the stored row plus a count of rows sharing its DepotNo. Save runs SaveInfo, then for
''' new records also calls SaveSalver, and closes with DialogResult.Yes unless SaveSuccess1 returns
''' True. Delete marks the row isdel=1 instead of removing it.
''' </summary>
Public Class FormDepotInfo
    ''' <summary>
    ''' Filled only in edit mode by the load handler, which reads its first row.
    ''' </summary>
    Dim ds As New DataTable

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
    End Sub

    Private Sub FormDepotInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim id1 As String = Me.l_id.Text
        Dim AdminCodeDB As New StorageDataAccessA.AdminCodeDB
            If id1.Length = 0 Then
                ' New record: the name defaults to the fetched code plus a suffix, e.g. code 7
                ' gives "7号库位".
                Dim DepotCode As String = AdminCodeDB.GetCode("DepotNo")
                Me.t_code.Text = DepotCode
                Me.t_name.Text = DepotCode & "号库位"
            End If
            AdminCodeDB = Nothing
            If id1.Length > 0 Then
                Dim DepotInfoDB As New DataAccessB.DepotInfoDB
                ds = DepotInfoDB.GetInfo(id1)
                ' Single quotes are doubled before the value goes into the filter, e.g. A'1
                ' becomes A''1. Rows(0) is read here and below, so GetInfo must return at least
                ' one row for this id.
                Dim tcount As Integer = DepotInfoDB.GetCount(" and depotno='" & Replace(Me.ds.Rows(0)("DepotNo").ToString(), "'", "''") & "'")
                DepotInfoDB = Nothing
                Dim dr As DataRow
                dr = ds.Rows(0)
                t_code.Text = dr("DepotNo")
                t_name.Text = dr("DePotName")
                T_Length.Text = dr("Length")
                T_Width.Text = dr("Width")
                t_x.Text = dr("X")
                t_y.Text = dr("Y")
                T_MaxLoadage.Text = dr("MaxLoadage")
                T_MaxVol.Text = dr("MaxVol")
                T_MaxNum.Text = dr("MaxNum")
                T_area.Text = dr("Area")
                T_Type.Text = dr("Type")
                T_Memo.Text = dr("memo1")
                Me.T_NowNum.Text = tcount
                dr = Nothing
            End If
    End Sub

    Private Sub B_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Save.Click
        Try
            Dim id As String = Me.l_id.Text
            Me.Cursor = Cursors.WaitCursor
            If Not SaveInfo(id, t_code.Text, t_name.Text, t_x.Text, t_y.Text, T_Length.Text, T_Width.Text, T_MaxLoadage.Text, T_MaxVol.Text, T_MaxNum.Text, T_area.Text, T_Type.Text, T_Memo.Text) Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' l_id is not updated after saving, so this still means the record was new. For code
            ' 12 and type B the calls pass "12/1" and "12/1B".
            If id = "" Then
                Dim DepotInfoSalverDB As New DataAccessB.DepotInfoDB
                DepotInfoSalverDB.SaveSalver(id, Me.t_code.Text & "/1", Me.t_code.Text & "/1" & Me.T_Type.Text, Me.t_code.Text, 1, 1)
            End If


            Dim PublicClass As New StorageCommonA.PublicClass
            ' The form closes only when SaveSuccess1 returns False; otherwise it stays open for
            ' further input.
            If Not StorageCommonA.PublicClass.SaveSuccess1() Then
                Me.DialogResult = DialogResult.Yes
                Me.Close()
                Dispose()
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(Err.Description)
        End Try


    End Sub

    Public Function SaveInfo(ByVal id As String, ByVal code As String, ByVal name As String, ByVal x As String, ByVal y As String, ByVal Len As String, ByVal Width As String, ByVal MaxLoadage As String, ByVal MaxVol As String, ByVal MaxNum As String, ByVal Area As String, ByVal [Type] As String, ByVal Memo As String) As Boolean

        If name.Length = "0" Then
            MsgBox("请输入库位名称！")
            Return False
        End If

        ' Blank checks run before the zero checks, so a blank or "0" length or width both end up
        ' as 40, and blank x or y become 0.
        If Len.Length = 0 Then Len = 40
        If Width.Length = 0 Then Width = 40
        If Len = 0 Then Len = 40
        If Width = 0 Then Width = 40
        If x.Length = 0 Then x = 0
        If y.Length = 0 Then y = 0

        Dim dbopa As New DBOP.DBOPA
        ' The duplicate-code check applies only to new records and ignores rows already marked
        ' isdel=1.
        If id = "" Then
            Dim dt1 As DataTable
            dt1 = dbopa.search("select id from depotInfo where depotNo='" & Replace(code, "'", "''") & "' and isdel=0 ").Tables(0)
            If dt1.Rows.Count > 0 Then
                MsgBox("该库位编号已存在!")
                Return False
            End If
        End If

        Dim DepotInfoDB As New DataAccessB.DepotInfoDB
        ' Whether the save succeeds is decided by DepotInfoDB.SaveInfo's result.
        If Not DepotInfoDB.SaveInfo(id, code, name, x, y, Len, Width, MaxLoadage, MaxVol, MaxNum, Area, [Type], Memo) Then
            Return False
        End If
        Return True

    End Function
    Private Sub b_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_del.Click
        Try

            Dim DBOPA As New DBOP.DBOPA
            ' Val then CLng turns the id text into a number before it is placed in the SQL, so
            ' blank text becomes 0.
            DBOPA.Update("update depotinfo set isdel=1 where id=" & CLng(Val(Me.l_id.Text)) & "")
            MsgBox("删除成功！", 64, "仓储e管通")
            Me.DialogResult = DialogResult.Yes
            Me.Close()
            Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ' Two helpers are applied to GroupBox1 in turn.
        ClearControl(Me.GroupBox1)
        ClearControl1(Me.GroupBox1)
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.DialogResult = DialogResult.Yes
        Me.Close()
        Dispose()
    End Sub

End Class
