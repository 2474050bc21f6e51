' Collects fee-search criteria from the form's editors and turns each non-empty field into an "
' and ..." SQL condition. It hands the combined string to the FeeManage form's search method, then
' closes and disposes itself. The lookup buttons on the fee type, fee object and person editors
' record the target editor in the shared tb field. They then open a modal StorageCommonA.Base
' picker with this form set as its a. FeeManage must be assigned before the Enter button is
' clicked.
Imports System.Data.SqlClient
Imports StorageCommonA
Public Class FormFeeSearch
    Inherits StorageCommonA.FormCss
    ''' <summary>
    ''' Set by whoever opens this form; if it is Nothing, the Enter handler raises an exception,
    ''' which is caught and shown in a message box, and the form stays open.
    ''' </summary>
    Friend FeeManage As FormFeeManage
#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化
    End Sub

#End Region
    ''' <summary>
    ''' Doubles single quotes so user text can sit inside a quoted SQL literal, for example O'Neil
    ''' becomes O''Neil. Nothing becomes an empty string. LIKE wildcards such as % and _ are not
    ''' escaped, so a typed % still matches anything.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' serst starts empty and every condition begins with " and ", so the finished string can only
    ''' be appended after an existing condition. If every field is blank, an empty string is passed
    ''' on.
    ''' </summary>
    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click
        Dim serst, ast1, ast2, dst1, dst2, sst1, sst2, ost1, ost2 As String
        Try
            serst = ""
            ' Number-style fields use prefix matching: "A12" in T_billno gives " and 委托号 LIKE
            ' 'A12%'".
            If T_billno.Text <> "" Then
                serst = serst & " and 委托号 LIKE '" & SqlText(T_billno.Text) & "%'"
            End If
            If B_FeeType.Text <> "" Then
                serst = serst & " and 费用类型 LIKE '" & SqlText(B_FeeType.Text) & "%'"
            End If
            If B_FeeObject.Text <> "" Then
                serst = serst & " and 费用对象 LIKE '" & SqlText(B_FeeObject.Text) & "%'"
            End If
            If T_AccountNo.Text <> "" Then
                serst = serst & " and 帐单编号 LIKE '" & SqlText(T_AccountNo.Text) & "%'"
            End If
            ' Person fields use exact equality rather than a prefix match.
            If B_InputPerson.Text <> "" Then
                serst = serst & " and 录单人 ='" & SqlText(B_InputPerson.Text) & "'"
            End If
            If t_AuditingPerson.Text <> "" Then
                serst = serst & " and 审核人 ='" & SqlText(t_AuditingPerson.Text) & "'"
            End If
            If t_checkPerson.Text <> "" Then
                serst = serst & " and 对帐人 ='" & SqlText(t_checkPerson.Text) & "'"
            End If
            If t_signPerson.Text <> "" Then
                serst = serst & " and 签字人 ='" & SqlText(t_signPerson.Text) & "'"
            End If
            If t_overperson.Text <> "" Then
                serst = serst & " and 销帐人 ='" & SqlText(t_overperson.Text) & "'"
            End If
            If t_AuditingNo.Text <> "" Then
                serst = serst & " and 审核号 LIKE '" & SqlText(t_AuditingNo.Text) & "%'"
            End If
            If t_checkNo.Text <> "" Then
                serst = serst & " and 对帐号 LIKE '" & SqlText(t_checkNo.Text) & "%'"
            End If
            If t_signno.Text <> "" Then
                serst = serst & " and 签字号 LIKE '" & SqlText(t_signno.Text) & "%'"
            End If
            If t_overno.Text <> "" Then
                serst = serst & " and 销帐号 LIKE '" & SqlText(t_overno.Text) & "%'"
            End If
            ' The status combos go through StrOp.LeftStr and are inserted without quotes or
            ' SqlText, so the result is compared as a bare value.
            If C_Auditingflag.Text <> "" Then
                serst = serst & " and 审核状态=" & StrOp.LeftStr(C_Auditingflag.Text) & " "
            End If
            If C_checkflag.Text <> "" Then
                serst = serst & " and 对帐状态=" & StrOp.LeftStr(C_checkflag.Text) & " "
            End If
            If C_signTag.Text <> "" Then
                serst = serst & " and 签字状态=" & StrOp.LeftStr(C_signTag.Text) & " "
            End If
            If C_overflag.Text <> "" Then
                serst = serst & " and 销帐状态=" & StrOp.LeftStr(C_overflag.Text) & " "
            End If
            ' The raw date texts are copied so that a blank end date can be replaced below without
            ' changing the text box.
            ast1 = t_Auditingdate1.Text : ast2 = t_Auditingdate2.Text
            dst1 = t_checkDate1.Text : dst2 = t_checkDate2.Text
            sst1 = t_signdate1.Text : sst2 = t_signdate2.Text
            ost1 = t_overDate1.Text : ost2 = t_overDate2.Text

            ' If a start date is given without an end date, the end becomes Now, converted to text
            ' in the current culture's format. The dates are wrapped in # delimiters, the
            ' Access/Jet date literal syntax, and are not passed through SqlText. BETWEEN includes
            ' both ends. An end date with no start date adds no condition.
            If t_Auditingdate1.Text <> "" Then
                If t_Auditingdate2.Text = "" Then
                    ast2 = Now
                End If
                serst = serst & " and  审核时间 between #" & ast1 & "# and #" & ast2 & "#"
            End If
            If t_checkDate1.Text <> "" Then
                If t_checkDate2.Text = "" Then
                    dst2 = Now
                End If
                serst = serst & " and 对帐时间 between #" & dst1 & "# and #" & dst2 & "#"
            End If
            If t_signdate1.Text <> "" Then
                If t_signdate2.Text = "" Then
                    sst2 = Now
                End If
                serst = serst & " and 签字时间 between #" & sst1 & "# and #" & sst2 & "#"

            End If
            If t_overDate1.Text <> "" Then
                If t_overDate2.Text = "" Then
                    ost2 = Now
                End If
                serst = serst & " and 销帐时间 between #" & ost1 & "# and #" & ost2 & "#"

            End If
            ' The form is closed and disposed only after search returns. If search throws, control
            ' skips to the Catch block and the form remains open.
            FeeManage.search(serst)
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            ' Inside the Catch block, Err.Description holds the message of the caught exception.
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Closes without searching, so FeeManage's current results stay as they are.
    ''' </summary>
    Private Sub B_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' ClearControl receives the whole form rather than a group box, so editors placed directly on
    ''' the form are reset as well.
    ''' </summary>
    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ' B_FeeType is added to the form itself, not to GroupBox1, so the whole form is cleared.
        StorageCommonA.FormCss.ClearControl(Me)
    End Sub
    ''' <summary>
    ''' Each lookup handler follows the same order. It first assigns tb, then builds the picker,
    ''' sets obj.a to this form and shows it modally. tb is set before the dialog opens, so it
    ''' already names the intended editor while the picker is shown.
    ''' </summary>
    Private Sub B_FeeType_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_FeeType.ButtonClick
        Try
            tb = B_FeeType
            Dim obj As New StorageCommonA.Base(PublicInfo.DTFeeTypeInfo, "FeeType", "viewFeeType", "StorageCommonA.FormFeeType", "1", "", 1, 2, "费用类型")
            obj.a = Me
            obj.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            ' If ShowDialog throws, this line is skipped.
            obj.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub t_AuditingPerson_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles t_AuditingPerson.ButtonClick
        Try
            tb = t_AuditingPerson
            ' All four person pickers and the input-person picker pass identical arguments and
            ' differ only in the editor stored in tb.
            Dim obj As New StorageCommonA.Base(PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "用户")
            obj.a = Me
            obj.ShowDialog()
            obj.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub t_checkPerson_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles t_checkPerson.ButtonClick
        Try
            tb = t_checkPerson
            Dim obj As New StorageCommonA.Base(PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "用户")
            obj.a = Me
            obj.ShowDialog()
            obj.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub t_signPerson_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles t_signPerson.ButtonClick
        Try
            tb = t_signPerson
            Dim obj As New StorageCommonA.Base(PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "用户")
            obj.a = Me
            obj.ShowDialog()
            obj.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub t_overperson_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles t_overperson.ButtonClick
        Try
            tb = t_overperson
            Dim obj As New StorageCommonA.Base(PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "用户")
            obj.a = Me
            obj.ShowDialog()
            obj.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_FeeObject_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_FeeObject.ButtonClick
        Try
            tb = B_FeeObject
            ' The fee object picker uses the customer table, and its two numeric arguments are in
            ' the order 4, 3 instead of the 3, 4 used by the user pickers.
            Dim obj As New StorageCommonA.Base(PublicInfo.DTCustomerInfo, "Customer", "viewCustomer", "StorageCommonA.FormAddCustomer", "2", "", 4, 3, "货主")
            obj.a = Me
            obj.ShowDialog()
            obj.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_InputPerson_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_InputPerson.ButtonClick
        Try
            tb = B_InputPerson
            Dim obj As New StorageCommonA.Base(PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "用户")
            obj.a = Me
            obj.ShowDialog()
            obj.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

End Class
