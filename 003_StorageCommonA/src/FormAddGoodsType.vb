' Edits one goods-type record. On load, a non-empty ID fills the fields from the matching row; an
' empty ID gets a newly generated type number instead. Save passes the field values to
' GoodsTypeBF.save and then closes the form. ID is set outside this code, and t_id carries it from
' Load to Save.
Imports StorageDataAccessA
Imports StorageBusniessFacadeA

Public Class FormAddGoodsType
    Inherits FormCss
#Region "变量定义"
    Dim bf As New StorageCommonA.GoodsTypeBF
#End Region
#Region "系统方法"
    Private Sub FormAddGoodsType_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim db As New StorageDataAccessA.GoodsTypeDB
            Dim dt As New DataTable
            Dim AdminCodeDB As New StorageDataAccessA.AdminCodeDB
            t_id.Text = ID
            If t_id.Text.Length > 0 Then
                ' CLng throws if ID is not numeric, and Rows(0) throws when no row matches; the
                ' Catch below shows either error.
                dt = db.Infoview("*", "and id =" & CLng(ID), "")
                With dt.Rows(0)
                    T_TypeNo.Text = .Item("TypeNo")
                    T_GoodsType1.Text = .Item("TypeName1")
                    T_GoodsType2.Text = .Item("TypeName2")
                    ' Only a stored 1 checks the box; any other value leaves it unchecked.
                    If .Item("IsProduceDate") = 1 Then
                        C_IsProduceDate.Checked = True
                    Else
                        C_IsProduceDate.Checked = False
                    End If
                    T_LimitsNum.Text = .Item("LimitsNum")
                    t_state.Text = .Item("State")
                End With
            End If
            If t_id.Text.Length = 0 Then
                ' A new record's number is "L" followed by the code returned for "TypeNo".
                T_TypeNo.Text = "L" & AdminCodeDB.GetCode("TypeNo")
                ID = ""
            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Save.Click
        Try
            Dim bf As New StorageCommonA.GoodsTypeBF
            ID = t_id.Text
            Dim TypeNo, TypeName1, TypeName2, IsProduceDate, LimitsNum, State As String
            TypeNo = T_TypeNo.Text
            TypeName1 = T_GoodsType1.Text
            TypeName2 = T_GoodsType2.Text
            State = t_state.Text
            ' IsProduceDate is a String, so the checkbox is stored as "1" or "0", matching the
            ' check on load.
            If C_IsProduceDate.Checked = True Then
                IsProduceDate = 1
            Else
                IsProduceDate = 0
            End If
            LimitsNum = T_LimitsNum.Text
            bf.save(ID, TypeNo, TypeName1, TypeName2, IsProduceDate, LimitsNum, State)
            ' This line is reached only if save does not throw; on an error the form stays open
            ' with the message shown.
            MsgBox("保存成功")
            Me.Close()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub
    Private Sub B_clear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_clear.Click
        ClearControl(Me.GroupBox1)
    End Sub
#End Region

End Class
