' Dialog that records an audit result through Fee.Auditing: loading fills the person from the
' logged-in real name and an S-prefixed number, and each action button sends its result code, then
' closes and disposes the form. Fee must be assigned before a button is clicked.
Imports System.Data.SqlClient
Imports StorageDataAccessA

Public Class FormAuditing

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub

    Friend Fee As FormFeeManage
    Dim da As New AdminCodeDB
    Private Sub B_Auditing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Auditing.Click
        Fee.Auditing(1, T_No.Text, T_mark.Text, T_Person.Text)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub B_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Back.Click
        ' Code 2 sends an empty number where code 1 sends the generated one.
        Fee.Auditing(2, "", T_mark.Text, T_Person.Text)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FormAuditing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        T_Person.Text = StorageCommonA.PublicInfo.realname
        ' Fetched from the AuditingNo key on every load.
        T_No.Text = "S" & da.GetCode("AuditingNo")
    End Sub
End Class
