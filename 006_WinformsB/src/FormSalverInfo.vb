' Edit form for one shelf/pallet record. On load it either fills the fields from the stored record
' whose code is already in t_code, or proposes a new code from the depot number. Save checks the
' code and name, makes sure no other undeleted row uses the code, then passes the values to
' DepotInfoDB.SaveSalver. Delete only flags the row. Both save and delete close the form with
' DialogResult.Yes.
Imports DataAccessB
Partial Public Class FormSalverInfo

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化
    End Sub

    ''' <summary>
    ''' Filled by the load handler. SaveSalver reads ds.Rows(0) when l_id is not empty, so it must
    ''' hold the loaded record before an existing record is saved.
    ''' </summary>
    Dim ds As New DataTable


    Private Sub FormDepotInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '编号与库号相关，编号 = 库号/库内货架编号
        If t_code.Text.Length > 0 Then
            Dim dpId As New DataAccessB.DepotInfoDB
            ds = dpId.GetSalverInfo(t_code.Text)
            dpId = Nothing
            ' If no row matches, the typed fields stay as they are and ds stays empty.
            If ds.Rows.Count = 0 Then Exit Sub
            Dim dpr As DataRow = ds.Rows(0)
            t_code.Text = dpr.Item("SalverNo")
            t_name.Text = dpr.Item("SalverName")
            T_depotNo.Text = dpr.Item("DepotNo")
            ' l_id holds the record key. An empty l_id makes SaveSalver treat the record as new.
            l_id.Text = dpr.Item("id")
            T_MaxLoadage.Text = dpr.Item("MaxLoadage")
            T_MaxVol.Text = dpr.Item("MaxVol")
            dpr = Nothing
        ElseIf Not T_depotNo.Text = "" Then
            Dim dpId As New DataAccessB.DepotInfoDB
            ' Single quotes are doubled before the depot number is put into the filter. For depot
            ' "A1" with a count of 3, the proposed code is "A1/4".
            Dim num As Integer = dpId.GetCount(" and depotno='" & T_depotNo.Text.Replace("'", "''") & "'")
            t_code.Text = T_depotNo.Text & "/" & (num + 1).ToString
            t_name.Text = t_code.Text
            dpId = Nothing
        End If
    End Sub

    Private Sub B_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Save.Click
        Try
            Dim id As String = l_id.Text

            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            If Not SaveSalver(id, t_code.Text, t_name.Text, T_depotNo.Text, T_MaxLoadage.Text, T_MaxVol.Text) Then
                Me.Cursor = Windows.Forms.Cursors.Default
                Exit Sub
            End If
            Me.Cursor = Windows.Forms.Cursors.Default
            Me.DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Public Function SaveSalver(ByVal id As String, ByVal code As String, ByVal name As String, ByVal DepotNo As String, ByVal MaxLoadage As String, ByVal MaxVol As String) As Boolean
        '检查货架/托盘编号
        If code.Length = "0" Then
            MsgBox("请输入货架/托盘编号！")
            Return False
        End If
        '检查不可空
        If name.Length = "0" Then
            MsgBox("请输入货架/托盘名称！")
            Return False
        End If
        Dim db As New DBOP.DBOPA
        If id = "" Then
            '编号不可重复
            Dim dr As DataTable = db.search("select id from SalverInfo where SalverNo='" & code.Replace("'", "''") & "' and isdel=0 ").Tables(0)
            If dr.Rows.Count > 0 Then
                MsgBox("该货架/托盘编号已存在!")
                Return False
            End If
        Else '修改时检查
            ' Uniqueness is checked again only when the code changed, so an unchanged code is not
            ' matched against its own row.
            If code <> ds.Rows(0).Item("SalverNo") Then '与库原编号不同
                '编号不可重复
                Dim dr As DataTable = db.search("select id from SalverInfo where SalverNo='" & code.Replace("'", "''") & "' and isdel=0 ").Tables(0)
                If dr.Rows.Count > 0 Then
                    MsgBox("该货架/托盘编号已存在!")
                    Return False
                End If
            End If
        End If
        Dim dpId As New DataAccessB.DepotInfoDB
        dpId.SaveSalver(id, code, name, DepotNo, MaxLoadage, MaxVol)
        Return True
    End Function

    Private Sub b_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_del.Click
        Try
            Dim ps As New DBOP.DBOPA
            ' Sets isdel=1 instead of deleting the row. The isdel=0 filter in SaveSalver then
            ' ignores this code, so it can be used again.
            ps.Update("update Salverinfo set isdel=1 where id=" & l_id.Text & "")
            MsgBox("删除成功！")
            Me.DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ' Both helpers are called on GroupBox1 to reset the entry fields.
        ClearControl(GroupBox1)
        ClearControl1(GroupBox1)
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
