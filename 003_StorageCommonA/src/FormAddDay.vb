Imports StorageDataAccessA

Public Class FormAddDay
    Inherits FormCss

    Public Sub New()
        MyBase.New()

        '该调用是 Windows Form 设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub B_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Save.Click
        Dim dayRate As New RateDayDB
        Dim first, [end] As String
        Dim id As String = t_id.Text
        Dim number As String = t_RateDayNo.Text
        Dim rate As String
        first = T_First.Text
        [end] = T_End.Text
        rate = T_Rate.Text

        ' Start day and rate are required; end day may be left blank.
        If rate = "" Or first = "" Then
            MsgBox("请检查输入")
            Exit Sub
        End If

        If [end] = "" Then
            ' A blank end day is saved as 10000, so an open-ended band still has an end value.
            [end] = 10000
        End If

        dayRate.save(id, number, first, [end], rate)

        If MsgBox("是否继续使用该窗口？", MsgBoxStyle.YesNo, "对话框") = MsgBoxResult.No Then
            Me.Close()
            Me.Dispose()
            Exit Sub
        End If
        ' The next band starts on this band's end day, so bands entered in a row chain without
        ' gaps; it is a new band, even after an edit.
        t_id.Text = ""
        T_First.Text = [end]
        T_End.Text = ""
        T_Rate.Text = ""
    End Sub

End Class
