' Prefills a sign number, date, time and user, then on save hands the selected sign and number to
' the fee form and closes.
Imports StorageCommonA.PublicInfo
Public Class FormSign
    Inherits StorageCommonA.FormCss

#Region " Windows ¾Ö˛ż´°ĚĺÉúłÉµÄ´úÂë "

    Private ac As New StorageDataAccessA.AdminCodeDB
    ''' <summary>
    ''' Must be set by the opening form before Save is clicked.
    ''' </summary>
    Friend Fee As FormFeeManage
    Private Sub b_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FormSign_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        signDate.EditValue = Now().ToShortDateString()
        signTime.EditValue = Now().ToLongTimeString()
        ' Number is "Q" plus the code fetched for "signno".
        t_signno.Text = "Q" & ac.GetCode("signno")
        T_person.Text = realname
    End Sub

    Private Sub b_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_save.Click
        Fee.sign(StorageCommonA.StrOp.LeftStr(C_sign.Text), Me.t_signno.Text)
        Me.Close()
        Me.Dispose()
    End Sub
#End Region

End Class
