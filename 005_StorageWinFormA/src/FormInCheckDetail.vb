' Dialog for recording an inbound check. Loading fills in the date, the time, a check number
' starting with "IC" and the current user's name. Choosing a pass value copies the expected
' figures into the checked fields. Saving hands all entered values to the FormInCheck held in
' InCheck and then closes.
Imports StorageCommonA
Imports StorageDataAccessA
Public Class FormInCheckDetail
    Inherits StorageCommonA.FormCss
    Friend InCheck As New FormInCheck
    Friend SqlString As String

    Private Sub b_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_save.Click
        ' An empty choice stops the save with a message, so Check is never called without a pass
        ' value.
        If C_Check.Text = "" Then
            MsgBox("请选择是否通过验货")
            Exit Sub
        End If

        InCheck.Check(LeftStr(C_Check.Text), t_CheckNo.Text, B_Person.Text, T_Amount1.Text, T_weight1.Text, T_vol1.Text, m_memo.Text)

        Me.Close()
    End Sub

    Private Sub b_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_exit.Click
        Me.Close()

    End Sub

    Private Sub FormInCheckDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c As New AdminCodeDB

        CheckDate.EditValue = Now.ToShortDateString
        CheckTime.EditValue = Now.ToLongTimeString

        ' The check number is "IC" followed by the code that GetCode returns for the "InCheckNo"
        ' key.
        t_CheckNo.Text = "IC" + c.GetCode("InCheckNo")

        B_Person.Text = PublicInfo.realname
    End Sub

    Private Sub B_Person_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        ' Any error while opening the user picker is shown in a message box instead of being
        ' raised.
        Try
            tb = B_Person
            Dim t As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "用户")
            t.a = Me
            t.ShowDialog()
            t.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub C_Check_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_Check.EditValueChanged
        If C_Check.Text <> "" Then
            ' Only a leading value of 1 copies amount, volume and weight; other values leave the
            ' checked fields as they are.
            If CDbl(LeftStr(C_Check.Text)) = 1 Then
                T_Amount1.Text = T_Amount.Text
                T_vol1.Text = T_vol.Text
                T_weight1.Text = T_weight.Text
            End If
        End If
    End Sub
End Class
