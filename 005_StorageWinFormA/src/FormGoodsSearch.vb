' Collects goods search criteria from text boxes, lookup editors, state combos and paired
' date/time editors, and turns each filled field into a SQL condition. B_Search_Click joins these
' conditions into one string and appends a fixed state condition chosen by the field i. It then
' passes the string to FormOutCheck.search or FormOutAttemper.searchgoods and closes the form. The
' caller therefore has to set i and the target form fields before the user presses Search. Each
' lookup button stores the editor being filled in tb, then opens a modal Base picker that receives
' this form through its a property.
Imports System.Windows.Forms.Form
Imports StorageCommonA
Imports system.Data
Public Class FormGoodsSearch
    Inherits StorageCommonA.FormCss

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region
    ''' <summary>
    ''' These start as new instances. The filter goes to whichever FormOutCheck or FormOutAttemper
    ''' these fields hold when Search is clicked, so a caller that wants results on its own window
    ''' has to replace them.
    ''' </summary>
    Friend FormOutCheck As New FormOutCheck
    Friend FormOutAttemper As New FormOutAttemper
    ''' <summary>
    ''' Selects the search target in B_Search_Click: 1 sends to FormOutCheck.search and 2 to
    ''' FormOutAttemper.searchgoods. Any other value builds the filter but sends it nowhere, and the
    ''' form still closes.
    ''' </summary>
    Friend i As Integer

    ''' <summary>
    ''' Doubles each single quote so that typed text stays inside the quoted SQL literal; for
    ''' example, a'b becomes a''b.
    ''' </summary>
    Private Function EscapeSql(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        Try
            Dim strsql, MoveFirstDate, MoveSecDate, tempDate2, tempDate3, tempDate4, tempDate5 As String
            ' Every clause begins with " and ", so the result is a run of conditions that follows
            ' an existing condition rather than a complete WHERE clause. Fields left empty add
            ' nothing.
            strsql = ""
            If (T_BillNo.Text <> "") Then
                ' Number fields use LIKE with a trailing %, so the typed text matches as a prefix:
                ' AB matches both AB01 and AB99.
                strsql &= " and 委托号 LIKE '" & EscapeSql(T_BillNo.Text) & "%'"
            End If
            If (T_OrderNo.Text <> "") Then
                strsql &= " and 订单编号 LIKE '" & EscapeSql(T_OrderNo.Text) & "%'"
            End If
            If (B_Storage.Text <> "") Then
                ' No % is appended here, so the pallet number must match the whole column value
                ' unless the text itself contains wildcards.
                strsql &= " and 托盘号 LIKE '" & EscapeSql(B_Storage.Text) & "'"
            End If
            If (T_GoodsName.Text <> "") Then
                strsql &= " and 货物名称 LIKE '" & EscapeSql(T_GoodsName.Text) & "%'"
            End If
            If (B_GoodsType.Text <> "") Then
                ' The goods type text is split by StrOp.LeftStr and StrOp.RightStr into the major
                ' and the minor category, and each part is matched as a prefix.
                strsql &= " and 货物大类 LIKE '" & EscapeSql(StrOp.LeftStr(B_GoodsType.Text)) & "%' and 货物小类 LIKE '" & EscapeSql(StrOp.RightStr(B_GoodsType.Text)) & "%'"
            End If
            If (B_InCheckPerson.Text <> "") Then
                ' Person fields use = rather than LIKE, so the name must match exactly.
                strsql &= " and 入库检验人 ='" & EscapeSql(B_InCheckPerson.Text) & "'"
            End If
            If (B_InPerson.Text <> "") Then
                strsql &= " and 入库人 ='" & EscapeSql(B_InPerson.Text) & "'"
            End If
            If (B_MovePerson.Text <> "") Then
                strsql &= " and 移库人 ='" & EscapeSql(B_MovePerson.Text) & "'"
            End If
            If (B_OutCheckPerson.Text <> "") Then
                strsql &= " and 出库检验人 ='" & EscapeSql(B_OutCheckPerson.Text) & "'"
            End If
            If (B_OutPerson.Text <> "") Then
                strsql &= " and 出库人 ='" & EscapeSql(B_OutPerson.Text) & "'"
            End If
            If (T_InCheckNo.Text <> "") Then
                strsql &= " and 入库检验号 LIKE '" & EscapeSql(T_InCheckNo.Text) & "%'"
            End If
            If (t_InNo.Text <> "") Then
                strsql &= " and 入库号 LIKE '" & EscapeSql(t_InNo.Text) & "%'"
            End If
            If (t_MoveNo.Text <> "") Then
                strsql &= " and 移库号 LIKE '" & EscapeSql(t_MoveNo.Text) & "%'"
            End If
            If (B_OutCheckNo.Text <> "") Then
                strsql &= " and 出库检验号 LIKE '" & EscapeSql(B_OutCheckNo.Text) & "%'"
            End If
            If (T_OutNo.Text <> "") Then
                strsql &= " and 出库号 LIKE '" & EscapeSql(T_OutNo.Text) & "%'"
            End If
            ' Each date editor is joined to its time editor with a space before any emptiness
            ' check, so an empty time editor leaves a trailing space in the string.
            Dim firstDate As String = CStr(DateEdit1.Text + " " + TimeEdit1.Text)
            Dim SecDate As String = CStr(DateEdit2.Text + " " + TimeEdit2.Text)
            Dim InFirstDate As String = CStr(InDate1.Text + " " + InTime1.Text)
            Dim InSecDate As String = CStr(InDate2.Text + " " + InTime2.Text)
            MoveFirstDate = CStr(MoveDate1.Text + " " + MoveTime1.Text)
            MoveSecDate = CStr(MoveDate2.Text + " " + MoveTime2.Text)
            tempDate2 = CStr(DateEdit5.Text + " " + TimeEdit5.Text)
            tempDate3 = CStr(DateEdit6.Text + " " + TimeEdit6.Text)
            tempDate4 = CStr(DateEdit7.Text + " " + TimeEdit7.Text)
            tempDate5 = CStr(DateEdit8.Text + " " + TimeEdit8.Text)
            ' A range is added only when its start date is filled. An empty end date is replaced
            ' by Now, which is converted to a string in the current culture's format, so the range
            ' runs up to the present moment. Values sit between # delimiters, the Access/Jet date
            ' literal form.
            If (DateEdit1.Text <> "") Then
                If (DateEdit2.Text = "") Then
                    SecDate = Now
                End If
                strsql &= " and 入库检验时间 between #" & firstDate & "# and #" & SecDate & "#"
            End If
            If (InDate1.Text <> "") Then
                If (InDate2.Text = "") Then
                    InSecDate = Now
                End If
                strsql &= " and 入库时间 between #" & InFirstDate & "# and #" & InSecDate & "#"
            End If
            If (MoveDate1.Text <> "") Then
                If (MoveDate2.Text = "") Then
                    MoveSecDate = Now
                End If
                strsql &= " and 移库时间 between #" & MoveFirstDate & "# and #" & MoveSecDate & "#"
            End If
            ' The outgoing-check range pairs DateEdit5/TimeEdit5 with DateEdit6/TimeEdit6 through
            ' tempDate2 and tempDate3.
            If (DateEdit5.Text <> "") Then
                If (DateEdit6.Text = "") Then
                    tempDate3 = Now
                End If
                strsql &= " and 出库检验时间 between #" & tempDate2 & "# and #" & tempDate3 & "#"
            End If

            ' The outgoing range pairs DateEdit7/TimeEdit7 with DateEdit8/TimeEdit8 through
            ' tempDate4 and tempDate5.
            If (DateEdit7.Text <> "") Then
                If (DateEdit8.Text = "") Then
                    tempDate5 = Now
                End If
                strsql &= " and 出库时间 between #" & tempDate4 & "# and #" & tempDate5 & "#"
            End If
            ' State combos contribute only the part returned by StrOp.LeftStr, and that part is
            ' inserted unquoted as the compared value.
            If (B_InCheckState.Text <> "") Then
                strsql &= " and 入库检验状态=" & StrOp.LeftStr(B_InCheckState.Text) & " "
            End If
            If (C_Inflag.Text <> "") Then
                strsql &= " and 入库状态=" & StrOp.LeftStr(C_Inflag.Text) & " "
            End If
            If (C_MoveFlag.Text <> "") Then
                strsql &= " and 移库状态=" & StrOp.LeftStr(C_MoveFlag.Text) & " "
            End If
            If (B_OutCheckState.Text <> "") Then
                strsql &= " and 出库检验状态=" & StrOp.LeftStr(B_OutCheckState.Text) & " "
            End If
            If (B_OutState.Text <> "") Then
                strsql &= " and 出库状态=" & StrOp.LeftStr(B_OutState.Text) & " "
            End If
            ' Mode 1 adds the condition that 拣货单状态 is 1 and 出库状态 is 0, then sends the filter to
            ' FormOutCheck.search.
            If (i = 1) Then
                strsql = strsql + "and (拣货单状态=1 and 出库状态=0)"
                Me.FormOutCheck.search(strsql)
            End If
            ' Mode 2 adds the conditions that 入库状态 is 1 and both 出库检验状态 and 出库状态 are 0, then sends
            ' the filter to FormOutAttemper.searchgoods.
            If (i = 2) Then
                strsql = strsql + "and (入库状态=1 and 出库检验状态=0 and 出库状态=0"
                Me.FormOutAttemper.searchgoods(strsql)
            End If
            ' The form closes after every search that raises no error, whatever the value of i.
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            ' Any failure while building or sending the filter is shown in a message box and skips
            ' the Close, so the form stays open.
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        ' Closes without sending any filter to either target form.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ClearControl(GroupBox1)
    End Sub

#Region "帮助"


    Private Sub B_InCheckPerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_InCheckPerson.ButtonClick
        Try
            ' tb is set to this editor before the modal Base dialog opens, and the dialog receives
            ' this form through a. The picker is built from PublicInfo.DTUserInfo.
            tb = B_InCheckPerson
            Dim frm As New Base(PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "", 4, 3, "用户")
            frm.a = Me
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_OutCheckPerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_OutCheckPerson.ButtonClick
        Try
            tb = B_OutCheckPerson
            Dim frm As New Base(PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "", 4, 3, "用户")
            frm.a = Me
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_OutPerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_OutPerson.ButtonClick
        Try
            tb = B_OutPerson
            ' This uses the same user lookup as B_InCheckPerson and B_OutCheckPerson, except that
            ' the sixth argument is "0" where those two pass "". The move and in-person lookups
            ' also pass "0".
            Dim frm As New Base(PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "0", 4, 3, "用户")
            frm.a = Me
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_MovePerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_MovePerson.ButtonClick
        Try
            tb = B_MovePerson
            Dim frm As New Base(PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "0", 4, 3, "用户")
            frm.a = Me
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub


    Private Sub B_InPerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_InPerson.ButtonClick
        Try
            tb = B_InPerson
            Dim frm As New Base(PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "0", 4, 3, "用户")
            frm.a = Me
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_GoodsType_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_GoodsType.ButtonClick
        Try
            tb = B_GoodsType
            ' The goods type lookup is built from PublicInfo.DTGoodsTypeInfo. The text it leaves
            ' in B_GoodsType is later split by StrOp.LeftStr and StrOp.RightStr in B_Search_Click.
            Dim frm As New Base(PublicInfo.DTGoodsTypeInfo, "GoodsType", "viewGoodsType", "StorageCommonA.FormAddGoodsType", "2", "3", 4, 3, "货物分类")
            frm.a = Me
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Storage_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Storage.ButtonClick
        Try
            Dim frm As New WinformsB.FormDepotAdm
            Dim dr As DialogResult = frm.ShowDialog()
            ' Only a Yes result copies the dialog's SalverNo into B_Storage. Closing the dialog
            ' any other way leaves the field unchanged.
            If dr = DialogResult.Yes Then
                Me.B_Storage.Text = frm.SalverNo
            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

#End Region
End Class
