' Holds process-wide shared data and small UI helpers for the storage forms. PublicInfo exposes
' shared tables and strings that any caller can read or replace. PublicClass finds grid rows by
' prefix and checks mnemonic uniqueness against the database through DBOPA. It also clears editor
' groups and shows the standard save, edit and delete message boxes.
Imports System
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Data.SqlClient
Imports DBOP
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Windows.Forms.Control

Public Class PublicInfo
    Public Shared UserDt As New DataTable
    Public Shared username, realname, UseDay, UseNum As String
    Public Shared DTUserInfo As DataTable
    Public Shared DTCustomerInfo As DataTable
    Public Shared DTFeeTypeInfo As DataTable
    Public Shared DTRateInfo As DataTable
    Public Shared DTGoodsTypeInfo As DataTable
    Public Shared DTStorageInfo As DataTable
    Public Shared DTRateDayInfo As DataTable
    Public Shared DTRateDayInfo1 As DataTable
End Class

Public Class PublicClass

    ''' <summary>
    ''' Moves to and selects the first row whose Type column starts with Value, ignoring case. For
    ''' example, Value "ab" matches "ABC" because Mid takes its first two characters, "AB". The scan
    ''' stops at the first match, and errors are shown in a message box.
    ''' </summary>
    Public Shared Function SelectOP(ByVal DG As DataGrid, ByVal Type As String, ByVal Value As String) As Boolean
        Dim dt As New DataTable
        Dim i As Integer
        Try
            dt = CType(DG.DataSource, DataTable)
            ' Deselects the current row first so that only the matched row stays highlighted.
            DG.UnSelect(DG.CurrentRowIndex)
            i = 0
            For i = 0 To dt.Rows.Count - 1
                If UCase(Value) = UCase(Mid(dt.Rows(i).Item(Type), 1, Value.Length)) Then
                    DG.CurrentRowIndex = i
                    DG.Select(DG.CurrentRowIndex)
                    Exit Function
                End If
            Next
        Catch eg As Exception
            MsgBox(Err.Description)
        End Try
    End Function


    '判断助记符是否已存在
    Public Function CodeExist(ByVal TableName As String, ByVal id As String, ByVal mnemonic As String) As Boolean
        Dim dt As New DataTable
        Dim sql As String
        Dim wd As DBOPA
        wd = New DBOPA
        ' Rows with the same mnemonic but a different id count as duplicates, so a record being
        ' edited may keep its own mnemonic. Quotes in the values are doubled, and the isdel=0
        ' filter ignores deleted rows.
        sql = "select * from " & TableName & " where isdel=0 and mnemonic='" & Replace(mnemonic, "'", "''") & "' and id<>'" & Replace(id, "'", "''") & "'"
        dt = wd.search(sql).Tables(0)
        If dt.Rows.Count > 0 Then
            ' Style 4096 shows the message box system-modal.
            MsgBox("助记符已存在，无法保存！", 4096, "提示")
            Return True
        Else
            Return False
        End If
    End Function
    '清空窗体
    Public Sub PanelClear(ByVal PanelName As GroupControl)
        Dim ctrl As Control
        ' Only direct children are cleared; nested containers are not entered, unlike in
        ' FormCss.ClearControl.
        For Each ctrl In PanelName.Controls
            If Not TypeOf ctrl Is Label Then
                ctrl.Text = ""
            End If
        Next ctrl
    End Sub

    '清空控件组
    Public Function GroupClear(ByVal GroupName As GroupControl)
        Dim conGroup As Control
        For Each conGroup In GroupName.Controls
            If Not TypeOf conGroup Is Label Then
                conGroup.Text = ""
            End If
        Next conGroup
    End Function

    Public Function SaveSuccess(ByVal w As Control) As Boolean
        If MsgBox("保存成功，是否继续使用窗口？", MsgBoxStyle.YesNo, "提示") = MsgBoxResult.Yes Then
            ' On Yes, the container's editors are reset for the next entry before True is
            ' returned.
            FormCss.ClearControl(w)
            SaveSuccess = True
        Else
            SaveSuccess = False
        End If
    End Function

    Public Shared Function SaveSuccess1() As Boolean
        If MsgBox("保存成功，是否继续使用窗口？", MsgBoxStyle.YesNo, "提示") = MsgBoxResult.Yes Then
            SaveSuccess1 = True
        Else
            SaveSuccess1 = False
        End If
    End Function

    '修改成功提示
    Public Shared Function EditSuccess() As Boolean
        MsgBox("修改成功！", 4096, "提示")
    End Function

    '是否确定删除
    Public Shared Function DeleteYesNo() As Boolean
        If MsgBox("是否确定删除？", MsgBoxStyle.YesNo, "提示") = MsgBoxResult.Yes Then
            DeleteYesNo = True
        Else
            DeleteYesNo = False
        End If
    End Function

    '删除成功提示
    Public Shared Function DeleteSuccess() As Boolean
        MsgBox("删除成功！", 4096, "提示")
    End Function


End Class
