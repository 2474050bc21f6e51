''' <summary>
''' Edits one fee type: on load, a non-empty ID fills the fields from its stored row, and Save hands
''' the ID and field text to FeeTypeBF, then closes the form.
''' </summary>
Public Class FormFeeType


#Region " Windows 窗体设计器生成的代码 "


#End Region

    Private Sub B_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Save.Click
        Dim feeTypeFacade As New StorageCommonA.FeeTypeBF
        feeTypeFacade.save(Me.ID, Me.T_FeeType.Text, Me.t_state.Text, m_memo.Text)
        MsgBox("保存成功")
        Me.Close()
    End Sub

    Private Sub FormFeeType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            Dim typeDb As New StorageDataAccessA.FeeTypeDB
            Me.t_id.Text = Me.ID
            Dim yname As String = Me.t_id.Text
            If Me.t_id.Text.Length > 0 Then
                ' The ID goes through CLng before joining the filter, so a non-numeric ID raises
                ' an error handled below; only the first returned row is read.
                dt = typeDb.Infoview("*", "and id =" & CLng(yname), "")
                With dt.Rows(0)
                    Me.T_FeeType.Text = .Item("FeeType").ToString()
                    Me.t_state.Text = .Item("state").ToString()
                    Me.m_memo.Text = .Item("memo").ToString()
                End With
            End If
            ' An empty ID box sets ID to an empty string, and Save passes that on.
            If Me.t_id.Text.Length = 0 Then
                Me.ID = ""
            End If

        Catch ex As Exception
            ' Any load failure is shown as a message, and the form stays open.
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ClearControl(Me.GroupBox1)
    End Sub
End Class
