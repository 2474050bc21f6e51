' Edits a single user record. On load it copies ID into t_id; a non-empty ID fills the fields from
' the matching UserDB row, while an empty one starts a new record with a code from MyDb.add. Enter
' passes the fields to UserBF.save and closes the form. Other buttons open the company picker and
' the user-name and jurisdiction child forms with the same ID.
Imports StorageBusniessFacadeA
Public Class FormAddUser
    Inherits FormCss

    Dim bf As New UserBF
    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click
        Dim ID As String = t_id.Text
        Dim Code As String = T_code.Text
        Dim Name As String = T_name.Text
        ' Both the company code and the company name come from B_Company's single text, which load
        ' fills as code/name. Straight apostrophes become ‘ in each part.
        Dim CompanyCode As String = Replace(StrOp.LeftStr(B_Company.Text), "'", "‘")
        Dim Companyname As String = Replace(StrOp.RightStr(B_Company.Text), "'", "‘")
        Dim State As String = t_state.Text
        Dim Memo As String = T_memo.Text


        '保存用户信息，返回原来窗体
        bf.save(ID, Code, Name, CompanyCode, Companyname, State, Memo)
        ' The success message and the close follow save directly, with no check of any result.
        MsgBox("保存成功")
        Me.Close()
    End Sub

    Private Sub B_reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_reset.Click
        ClearControl(GroupBox1)
    End Sub

    Private Sub B_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Cancel.Click
        Me.Close()
    End Sub

    Private Sub FormAddUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        '权限检查
        Try
            Dim Dt As New DataTable
            Dim MyDb As New StorageDataAccessA.UserDB


            ' Column 29 of the first row of PublicInfo.UserDt controls the two child-form buttons;
            ' a value of 0 disables both.
            If PublicInfo.UserDt.Rows(0)(29) = 0 Then
                B_AddUserName.Enabled = False
                SimpleButton1.Enabled = False

            End If


            t_id.Text = ID
            Dim myid As String = t_id.Text
            If t_id.Text.Length > 0 Then

                ' A non-numeric ID makes CLng throw, and a missing row makes Rows(0) throw; either
                ' goes to the Catch, which shows the error text.
                Dt = MyDb.Infoview("*", "and id =" & CLng(myid), "")

                With Dt.Rows(0)
                    T_code.Text = .Item("Code")
                    T_name.Text = .Item("Name")
                    B_Company.Text = .Item("CompanyCode") + "/" + .Item("Companyname")
                    t_state.Text = .Item("State")
                    T_memo.Text = .Item("Memo")
                End With

            End If
            ' An empty ID means a new user, so ID is reset to empty and the code field is seeded
            ' from MyDb.add.
            If t_id.Text.Length = 0 Then
                ID = ""
                T_code.Text = MyDb.add


            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub B_Company_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Company.ButtonClick
        Try
            tb = Me.B_Company
            Dim frmSet As New Base(PublicInfo.DTCustomerInfo, "Customer", "viewCustomer", "StorageCommonA.FormAddCustomer", "1", "2", 3, 4, "货主")
            frmSet.a = Me
            frmSet.ShowDialog()
            frmSet.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim fm As New FormJurisdiction
        ' For a new user, ID is still empty here, so the child form gets an empty ID.
        fm.ID = ID
        fm.ShowDialog()
        fm.Dispose()
    End Sub

    Private Sub B_AddUserName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_AddUserName.Click
        Dim frm As New FormAddUserName
        frm.ID = ID
        frm.ShowDialog()
        frm.Dispose()
    End Sub
End Class
