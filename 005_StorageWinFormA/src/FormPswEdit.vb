Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports StorageCommonA.PublicInfo
Imports StorageCommonA.StrJudge
Imports StorageDataAccessA


''' <summary>
''' Form for changing the password of the user in username. The save handler checks that the three
''' fields are filled, finds that user's row id by name and old password, checks that the new
''' password matches its confirmation, and then updates that row. The return button ends the dialog
''' with a Yes result.
''' </summary>
Public Class FormPswEdit


    Private Sub b_return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_return.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub B_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Save.Click
        Try
            '进行输入判定
            If Empty(Me.t_oldpwd.Text, "原密码！") Then Exit Sub
            If Empty(Me.t_newpwd.Text, "新密码！") Then Exit Sub
            If Empty(Me.t_cpwd.Text, "密码确认！") Then Exit Sub
            '密码查询
            Dim udb As New UserDB
            ' Single quotes are doubled so typed text stays inside the SQL literals; only the id
            ' column is selected, for the update below.
            Dim tab As DataTable = udb.Infoview("id", " and [username]='" & Replace(username, "'", "''") & "' and [password]='" & Replace(Me.t_oldpwd.Text, "'", "''") & "'", "")
            If tab.Rows.Count = 0 Then '原密码有误
                MsgBox("原密码输入错误！")
                Exit Sub
            End If

            ' Runs only after the old password has matched, so a wrong old password is reported
            ' first.
            If Me.t_newpwd.Text <> Me.t_cpwd.Text Then
                MsgBox("密码确认错误！")
                Exit Sub
            End If

            'sql更新
            Dim udb2 As New DBOP.DBOPA
            ' Uses the first matching row's id, so if several rows match only one is updated.
            udb2.Update("update [userinfo] set [password]='" & Replace(Me.t_newpwd.Text, "'", "''") & "' where id=" & tab.Rows(0).Item(0))
            tab = Nothing : udb = Nothing

            MsgBox("密码更新成功！")
            Me.Close()
            Me.Dispose()

        Catch exp As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

End Class
