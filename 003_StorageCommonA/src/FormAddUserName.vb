''' <summary>
''' Form that creates a user: the save handler requires a non-empty name and password, rejects a
''' name the user query already returns, and otherwise adds the user and closes.
''' </summary>
Public Class FormAddUserName

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化
    End Sub

    Private Sub b_return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_return.Click
        Me.Close()
    End Sub

    Private Sub B_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Save.Click
        Dim da As New StorageDataAccessA.UserDB
        If T_UserName.Text = "" Then
            MsgBox("请输入用户名")
            Exit Sub
        End If
        If T_PassWord.Text = "" Then
            MsgBox("请输入初始密码")
            Exit Sub
        End If

        Dim username, password As String
        username = T_UserName.Text
        password = T_PassWord.Text
        ' Apostrophes are doubled so the name stays one quoted literal inside the filter text; any
        ' returned row blocks the add.
        If da.Infoview("*", " and username='" & username.Replace("'", "''") & "'", "").Rows.Count > 0 Then
            MsgBox("已存在该用户名")
            Exit Sub
        Else
            da.AddUserName(ID, username, password)

            MsgBox("设置成功")
            Me.Close()
        End If

    End Sub

End Class
