' Dialog for recording an outbound check. On load it fills in the current date and time, a new
' check number prefixed "OC", and the signed-in user's real name. On save it passes the chosen
' result with the actual amount, weight, volume and memo to OutCheck.Check, then closes.
Imports StorageCommonA
Public Class FormOutCheckDetail
    Inherits FormCss

    ''' <summary>
    ''' Save calls Check on whichever FormOutCheck this field holds at that moment; by default that
    ''' is a new instance created with this form.
    ''' </summary>
    Friend OutCheck As New FormOutCheck

    Private Sub FormOutCheckDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ac As New StorageDataAccessA.AdminCodeDB
        Me.CheckDate.EditValue = Now.ToShortDateString
        Me.CheckTime.EditValue = Now.ToLongTimeString
        Me.t_CheckNo.Text = "OC" + ac.GetCode("OutCheckNo")
        Me.B_Person.Text = StorageCommonA.PublicInfo.realname
    End Sub

    Private Sub b_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_save.Click
        ' An empty result blocks saving: nothing is passed to OutCheck and the dialog stays open.
        If Me.C_Check.Text = "" Then
            MsgBox("请选择是否通过验货")
        Else
            OutCheck.Check(LeftStr(Me.C_Check.Text), Me.t_CheckNo.Text, Me.B_Person.Text, Me.T_Amount1.Text, Me.T_weight1.Text, Me.T_vol1.Text, Me.m_memo.Text)
            Me.Close()
            Me.Dispose()
        End If

    End Sub

    Private Sub b_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    '验货通过则默认当前的实际值
    Private Sub C_Check_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_Check.EditValueChanged
        If Me.C_Check.Text <> "" Then
            If LeftStr(Me.C_Check.Text) = 1 Then
                Me.T_Amount1.Text = Me.T_Amount.Text
                Me.T_vol1.Text = Me.T_vol.Text
                Me.T_weight1.Text = Me.T_weight.Text
            End If
        End If

    End Sub

End Class
