' Searches inventory check records and opens them for editing. The search handler builds a SQL
' condition from the filter fields, passes it with a column list to CheckBaseInfoDB.Infoview,
' binds the returned table to the grid, shows the row count and formats the grid through FormDG.
' The edit button and a double-click on the grid both open FormCheckPlan with the id from column 0
' of the current row. SimpleButton1 opens FormCheckPlan with no id set.
Imports StorageBusniessFacadeA
Imports StorageDataAccessA

Public Class FormCheckManage
    Inherits StorageCommonA.FormCss

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()

        'Windows 窗体设计器支持所必需的
        InitializeComponent()

    End Sub

#End Region

    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        Dim strSqlCondition As String = ""
        Dim cflower As FormDG
        Dim iCheckDB As New CheckBaseInfoDB
        If T_CheckNo.Text <> "" Then
            ' Single quotes are doubled so the typed text stays inside the SQL literal. The
            ' trailing % makes each text filter a prefix match, and every clause starts with "
            ' and" so clauses can be chained.
            strSqlCondition += " and 盘点号 LIKE '" & Replace(T_CheckNo.Text, "'", "''") & "%'"
        End If
        If t_CheckPerson.Text <> "" Then
            strSqlCondition += " and 盘点人 LIKE '" & Replace(t_CheckPerson.Text, "'", "''") & "%'"
        End If
        If t_CheckWay.Text <> "" Then
            strSqlCondition += " and 盘点方式 LIKE '" & Replace(t_CheckWay.Text, "'", "''") & "%'"
        End If
        If t_CheckDate1.Text <> "" Then
            ' A blank end date is filled with the current time, so a start date alone searches up
            ' to today.
            If Me.t_CheckDate2.Text = "" Then
                t_CheckDate2.DateTime = Now()
            End If
            ' The end bound is the next day's midnight minus one second. An end date D becomes D
            ' 23:59:59, so records later on day D are still matched.
            strSqlCondition += " and 盘点日期 between #" & t_CheckDate1.Text & "# and #" & CDate(t_CheckDate2.Text).AddDays(1).Date.AddSeconds(-1) & "#"
        End If
        ' id is the first column, which the edit and double-click handlers read as column 0.
        DataGrid1.DataSource = iCheckDB.Infoview("id,盘点状态,盘点号,盘点人,盘点日期,盘点方式,货主名称,货物名称,备注", "" & strSqlCondition & "", "")
        Me.T_Count.Text = CType(DataGrid1.DataSource, DataTable).Rows.Count
        cflower = New FormDG(DataGrid1)
        cflower.getFormatDataGrid()
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ClearControl(Me.GroupBox1)
        Dim dt As DataTable
        dt = New DataTable
        ' An empty table is bound so the grid shows no rows and the count becomes 0.
        Me.DataGrid1.DataSource = dt
        Me.T_Count.Text = CType(DataGrid1.DataSource, DataTable).Rows.Count
        dt.Dispose()
    End Sub

    Private Sub B_Amend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Amend.Click
        ' With no visible rows there is no current row to read an id from.
        If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
        Dim setFrm As New FormCheckPlan
        setFrm.t_id.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 0).ToString
        setFrm.ShowDialog()
        setFrm.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            Dim setFrm As New FormCheckPlan
            setFrm.ShowDialog()
            setFrm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub t_CheckPerson_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles t_CheckPerson.ButtonClick
        Try
            ' tb is pointed at the person field before the lookup dialog opens, and this form is
            ' passed to it as a.
            tb = Me.t_CheckPerson
            Dim setFrm As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "人员")
            setFrm.a = Me
            setFrm.ShowDialog()
            setFrm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub DataGrid1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGrid1.DoubleClick
        If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
        Dim setFrm As New FormCheckPlan
        ' This does the same as the edit button.
        setFrm.t_id.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 0).ToString
        setFrm.ShowDialog()
        setFrm.Dispose()
    End Sub
End Class
