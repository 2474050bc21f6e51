' A Windows form that reads goods details from its text boxes and hands them to
' CheckGoodsInfoBF.save, then closes; other buttons clear the input group or close the form.
Imports StorageDataAccessA
Imports StorageBusniessFacadeA

Public Class FormGoodsInfo

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Friend storage As String
    Private Sub b_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_clear.Click
        ' Only the controls inside GroupBox1 are handed to ClearControl.
        ClearControl(Me.GroupBox1)
    End Sub

    Private Sub b_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_exit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub B_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_save.Click
        Dim bf As New CheckGoodsInfoBF
        Dim k As String
        Dim num As String
        ID = t_id.Text
        k = T_CheckNo.Text
        Dim GoodsName As String = T_GoodsName.Text
        Dim type As String = T_Type.Text
        num = T_Amount.Text
        Dim memo As String = T_memo.Text
        ' Every field goes to save as raw text, so the amount is not checked or parsed here.
        Call bf.save(ID, k, GoodsName, type, num, 0, 0, memo)
        ' The form closes right after saving, so each opening records one entry.
        Me.Close()
    End Sub

    Private Sub FormGoodsInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
End Class
