''' <summary>
''' Lists fee bills in DataGrid1 and moves the selected bills through audit, account check, signing
''' and write-off. Each step is an UPDATE on the fee table that ends in "where id in ", and
''' MassUpdate.Update runs it against the selected grid rows. search keeps the filter that returned
''' rows in sql1, and reshow reruns that filter after each change so the grid and the three total
''' boxes match the database. Before a change, MassUpdate.StrEqual tests grid columns such as 2, 13,
''' 18, 22 and 26 against status strings, and the action stops with a message when a test is true.
''' FormAuditing and FormSign get this form through their Fee property, while the public Auditing
''' and sign methods do the updates for those steps.
''' </summary>
Public Class FormFeeManage

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private PL As New StorageCommonA.PublicClass
    ''' <summary>
    ''' Used only to draw new serial numbers through GetCode for the check number and the write-off
    ''' number.
    ''' </summary>
    Private sa As New StorageDataAccessA.AdminCodeDB
    ''' <summary>
    ''' Holds the last filter that search accepted. reshow replays it, so it must be set before
    ''' reshow gives a meaningful list. SimpleButton1 resets it to an empty string.
    ''' </summary>
    Private sql1 As String = ""
    ''' <summary>
    ''' Supplies every grid load through Infoview("*", filter, ""), in both search and reshow.
    ''' </summary>
    Private da As New StorageDataAccessA.FeeDB
    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        ' The search dialog gets a reference to this form through FeeManage, so a filter chosen
        ' there can come back to this form's public search.
        Dim f As New FormFeeSearch
        f.FeeManage = Me
        f.ShowDialog()
        f.Dispose()
    End Sub
    ''' <summary>
    ''' Loads the bills that match sql, formats the grid and fills the totals. An empty result only
    ''' shows a message and leaves both the grid and sql1 as they were.
    ''' </summary>
    Public Sub search(ByVal sql As String)
        Try
            Dim dt As New DataTable

            Dim sqltotal, sqltotalA As Double
            sqltotal = 0
            sqltotalA = 0

            dt = da.Infoview("*", sql, "")
            If dt.Rows.Count = 0 Then
                MsgBox("没有满足条件的帐单")
                Exit Sub
            Else
                ' The filter is stored only after rows are found, so reshow never replays a filter
                ' that returned nothing here.
                sql1 = sql
                DataGrid1.DataSource = dt
                Dim df As New StorageBusniessFacadeA.FormFeeDG(Me.DataGrid1)
                df.getFormatDataGrid()

                Dim dr As DataRow
                Dim i As Integer

                ' Columns 6 and 7 are summed as the two money totals. For example, rows (100, 40)
                ' and (50, 10) give 150 and 50, and the third box shows 150 − 50 = 100.
                For i = 0 To dt.Rows.Count - 1
                    dr = dt.Rows(i)
                    ' A DBNull in column 6 or 7 would make this addition throw, and the Catch
                    ' would only show the message.
                    sqltotal = sqltotal + dr(6)
                    sqltotalA = sqltotalA + dr(7)
                    dr = Nothing
                Next
                TextEdit10.Text = sqltotal
                TextEdit11.Text = sqltotalA
                ' The difference is computed from the two text boxes, and VB converts their
                ' strings back to numbers implicitly.
                TextEdit12.Text = TextEdit10.Text - TextEdit11.Text
                dt.Dispose()
            End If
        Catch Ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
        ' Dispose is called right after Close.
        Me.Dispose()
    End Sub

    Private Sub B_AddFee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_AddFee.Click
        Dim f As New FormFee
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub B_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Delete.Click
        Dim ma As New StorageCommonA.UpdateData.MassUpdate
        Try
            ' With no visible rows there is nothing to act on, so the handler returns before
            ' building a MassUpdate.
            If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
            Dim mu As New StorageCommonA.UpdateData.MassUpdate
            ' Column 13 is tested against the same "0"/"1"/"2" values that Auditing writes to
            ' Auditingflag. A "2" in column 13 or 22 blocks the action as a returned bill.
            If mu.StrEqual(Me.DataGrid1, 13, "2") Or mu.StrEqual(Me.DataGrid1, 22, "2") Then
                MsgBox("该帐单已退回，无法进行操作")
                Exit Sub
            End If
            ' A "1" in column 13, set when a bill is audited, blocks the delete.
            If mu.StrEqual(Me.DataGrid1, 13, "1") Then
                MsgBox("所选的帐单部分已经锁定，无法删除！")
                Exit Sub
            End If
            mu = Nothing
            If StorageCommonA.PublicClass.DeleteYesNo() Then
                ' The delete only sets isdel=1 and keeps the row. Column index 0 is the one read
                ' as the fee id when a bill is opened for editing.
                ma.Update(Me.DataGrid1, "update fee set isdel=1 where id in ", 0)
                StorageCommonA.PublicClass.DeleteSuccess()
                reshow()
            End If
        Catch Ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Auditing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Auditing.Click
        If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
        Dim f As New FormAuditing
        ' The audit dialog gets this form so the audit result can be applied to the current
        ' selection through Auditing.
        f.Fee = Me
        f.ShowDialog()
        f.Dispose()
    End Sub
    ''' <summary>
    ''' Auditingflag is compared with the number 1, so VB converts the string. "1" audits the bills
    ''' and any other numeric value returns them. The entered text has its single quotes doubled
    ''' before it is placed in the SQL.
    ''' </summary>
    Public Sub Auditing(ByVal Auditingflag As String, ByVal auditingNo As String, ByVal auditingmemo As String, ByVal auditingname As String)
        Try
            Dim sql As String
            If MsgBox("确认要对所选的帐单审核吗？", MsgBoxStyle.YesNo, "审核对话框") = MsgBoxResult.Yes Then
                If Auditingflag = 1 Then
                    sql = "update fee set tag='已审核',Auditingflag='1',auditingNo ='" & Replace(auditingNo, "'", "''") & "',auditingperson='" & Replace(auditingname, "'", "''") & "',auditingdate='" & Now & "',auditingmemo='" & Replace(auditingmemo, "'", "''") & "' where id in "
                    Dim mu1 As New StorageCommonA.UpdateData.MassUpdate
                    ' Auditing is refused if the StrEqual test for an empty bill number (column 2)
                    ' is true, or if the column 13 test for "0" is false.
                    If mu1.StrEqual(Me.DataGrid1, 2, "") Or Not mu1.StrEqual(Me.DataGrid1, 13, "0") Then
                        MsgBox("所选的帐单已审核或被退回,无法审核！")
                        Exit Sub
                    End If
                    mu1.Update(Me.DataGrid1, sql, 0)
                    MsgBox("审核成功！")
                    reshow()
                    mu1 = Nothing
                Else
                    sql = "update fee set tag='审核退回',AuditingFlag='2',Auditingmemo='" & Replace(auditingmemo, "'", "''") & "' where id in "

                    Dim mu2 As New StorageCommonA.UpdateData.MassUpdate
                    ' A bill cannot be returned once column 18, 22 or 26 shows "1".
                    If mu2.StrEqual(Me.DataGrid1, 18, "1") Or mu2.StrEqual(Me.DataGrid1, 22, "1") Or mu2.StrEqual(Me.DataGrid1, 26, "1") Then
                        MsgBox("所选的帐单部分已经锁定，无法退回！")
                        Exit Sub
                    End If
                    mu2.Update(Me.DataGrid1, sql, 0)
                    mu2 = Nothing
                    MsgBox("审核退回")
                    reshow()

                End If

            End If


        Catch Ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Check_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Check.Click
        Try
            ' Confirmation is asked only after the returned-bill test passes.
            If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
            Dim mu As New StorageCommonA.UpdateData.MassUpdate
            If mu.StrEqual(Me.DataGrid1, 13, "2") Or mu.StrEqual(Me.DataGrid1, 22, "2") Then
                MsgBox("该帐单已退回，无法进行操作")
                Exit Sub
            End If

            If MsgBox("确认对帐，确定吗？", MsgBoxStyle.YesNo, "对帐对话框") = MsgBoxResult.Yes Then
                ' Checking needs the bills to be audited (column 13 = "1"), not yet checked
                ' (column 18) and to have a bill number (column 2).
                If mu.StrEqual(Me.DataGrid1, 18, "1") Or Not (mu.StrEqual(Me.DataGrid1, 13, "1")) Or mu.StrEqual(Me.DataGrid1, 2, "") Then
                    MsgBox("所选的帐单部分已经对帐或未审核或未生成帐单号，请重新选择对帐，本次对帐退出！")
                    Exit Sub
                End If
                Dim a As String
                ' One "D"-prefixed number is drawn per click, so every bill updated in this batch
                ' gets the same checkno.
                a = "D" + sa.GetCode("AccountCheckNo")
                ' checkperson comes from PublicInfo.realname, not from a dialog.
                Dim sql As String = "update fee set tag='已对帐',checkflag='1', checkdate='" & Now & " ',checkperson='" & StorageCommonA.PublicInfo.realname & "' ,checkno='" + a + "' where id in  "
                mu.Update(Me.DataGrid1, sql, 0)
                MsgBox("对帐成功！")
                reshow()
            End If
            mu = Nothing
        Catch Ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Over_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Over.Click
        Try
            If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
            If MsgBox("确认销帐，确定吗？", MsgBoxStyle.YesNo, "销帐对话框") = MsgBoxResult.Yes Then
                Dim mu As New StorageCommonA.UpdateData.MassUpdate
                If mu.StrEqual(Me.DataGrid1, 13, "2") Or mu.StrEqual(Me.DataGrid1, 22, "2") Then
                    MsgBox("该帐单已退回，无法进行操作")
                    Exit Sub
                End If
                ' Write-off needs the bills to be signed (column 22 = "1"), not yet written off
                ' (column 26) and to have a bill number.
                If mu.StrEqual(Me.DataGrid1, 26, "1") Or Not (mu.StrEqual(Me.DataGrid1, 22, "1")) Or mu.StrEqual(Me.DataGrid1, 2, "") Then
                    MsgBox("所选的帐单部分已经销帐或未签字或未生成帐单号，请重新选择销帐，本次销帐退出！")
                    Exit Sub
                End If
                Dim a As String
                ' As with checking, one "X"-prefixed number is shared by every bill in the batch.
                a = "X" + sa.GetCode("overNo")
                Dim sql As String = "update fee set tag='已销帐',overflag='1', overdate='" & Now & " ',overperson='" & StorageCommonA.PublicInfo.realname & "',overno='" + a + "' where id in  "
                mu.Update(Me.DataGrid1, sql, 0)
                MsgBox("销帐成功！")
                reshow()
                mu = Nothing
            End If
        Catch Ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_SelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_SelectAll.Click
        If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
        Dim i As Integer
        ' Selects rows by index from 0 to the table's row count minus 1, so every row of the bound
        ' table ends up selected.
        For i = 0 To CType(Me.DataGrid1.DataSource, DataTable).Rows.Count - 1
            Me.DataGrid1.Select(i)
        Next

    End Sub

    Private Sub B_ReShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ReShow.Click
        reshow()
    End Sub

    Private Sub B_Sign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Sign.Click
        Try
            If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
            Dim mu As New StorageCommonA.UpdateData.MassUpdate

            If mu.StrEqual(Me.DataGrid1, 13, "2") Or mu.StrEqual(Me.DataGrid1, 22, "2") Then
                MsgBox("该帐单已退回，无法进行操作")
                Exit Sub
            End If
            ' Signing is refused while column 18 shows "0", column 22 already shows "1", or the
            ' bill number in column 2 is empty.
            If mu.StrEqual(Me.DataGrid1, 18, "0") Or mu.StrEqual(Me.DataGrid1, 22, "1") Or mu.StrEqual(Me.DataGrid1, 2, "") Then
                MsgBox("所选的帐单部分未对帐或未生成帐单号或已签字，请重新选择，本次签字退出！")
                Exit Sub
            End If
            ' The signing itself happens through sign, using the values this dialog collects.
            Dim f As New FormSign
            f.Fee = Me
            f.ShowDialog()
            f.Dispose()
            mu = Nothing
        Catch Ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Public Sub sign(ByVal signtag As String, ByVal signno As String)
        Try
            Dim sql As String
            If MsgBox("确认要对所选的帐单签字吗？", MsgBoxStyle.YesNo, "签字对话框") = MsgBoxResult.Yes Then
                ' The empty check must come first, because comparing an empty string with 1 would
                ' raise a conversion exception instead of showing this message.
                If signtag.Length = 0 Then
                    MsgBox("签字状态不能为空")
                    Exit Sub
                End If

                ' signtag is compared with 1 after an implicit numeric conversion. "1" marks the
                ' bills as signed and any other numeric value marks them as returned, without a
                ' sign number.
                If signtag = 1 Then
                    sql = "update fee set tag='已签字',signTag='" + Replace(signtag.Trim(), "'", "''") + "',signNo ='" & Replace(signno, "'", "''") & "',signperson='" & StorageCommonA.PublicInfo.realname & "',signdate='" & Now & "' where id in "
                    Dim mu1 As New StorageCommonA.UpdateData.MassUpdate
                    ' The bill-number test is repeated here, because sign is public and runs its
                    ' own update.
                    If mu1.StrEqual(Me.DataGrid1, 2, "") Then
                        MsgBox("所选的帐单未生成帐单编号,无法签字！")
                        Exit Sub
                    End If
                    mu1.Update(Me.DataGrid1, sql, 0)
                    mu1 = Nothing
                    MsgBox("签字成功！")
                    reshow()
                Else
                    sql = "update fee set tag='已退回' ,signTag='" + Replace(signtag.Trim(), "'", "''") + "',signperson='" & StorageCommonA.PublicInfo.realname & "',signdate='" & Now & "'where id in "

                    Dim mu2 As New StorageCommonA.UpdateData.MassUpdate
                    mu2.Update(Me.DataGrid1, sql, 0)
                    mu2 = Nothing
                    MsgBox("已退回")
                    reshow()

                End If
            End If
        Catch Ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the load and totals of search with the stored sql1. Unlike search, it binds the grid
    ''' even when the result is empty, and the totals then become 0.
    ''' </summary>
    Public Sub reshow()
        Try
            Dim dt As New DataTable
            Dim sqltotal, sqltotalA As Double
            sqltotal = 0
            sqltotalA = 0
            dt = da.Infoview("*", sql1, "")
            DataGrid1.DataSource = dt
            Dim df As New StorageBusniessFacadeA.FormFeeDG(Me.DataGrid1)
            df.getFormatDataGrid()

            Dim dr As DataRow
            Dim i As Integer

            For i = 0 To dt.Rows.Count - 1
                dr = dt.Rows(i)
                sqltotal = sqltotal + dr(6)
                sqltotalA = sqltotalA + dr(7)
                dr = Nothing
            Next
            TextEdit10.Text = sqltotal
            TextEdit11.Text = sqltotalA
            TextEdit12.Text = TextEdit10.Text - TextEdit11.Text
            dt.Dispose()

        Catch Ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Editing is blocked for returned bills and for bills with "1" in column 13, 18, 22 or 27.
    ''' Only then does the edit form open, for the current row.
    ''' </summary>
    Private Sub B_Amend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Amend.Click
        Try
            If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
            Dim mu As New StorageCommonA.UpdateData.MassUpdate

            If mu.StrEqual(Me.DataGrid1, 13, "2") Or mu.StrEqual(Me.DataGrid1, 22, "2") Then
                MsgBox("该帐单已退回，无法进行操作")
                Exit Sub
            End If

            If mu.StrEqual(Me.DataGrid1, 13, "1") Or mu.StrEqual(Me.DataGrid1, 18, "1") Or mu.StrEqual(Me.DataGrid1, 22, "1") Or mu.StrEqual(Me.DataGrid1, 27, "1") Then
                MsgBox("所选的帐单部分已经锁定，无法修改！")
                Exit Sub
            End If
            mu = Nothing
            Dim f As New FormFee
            ' Column 0 of the current row is passed as the fee id. The list reloads only when
            ' FormFee returns DialogResult.Yes.
            f.t_id.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 0).ToString
            If f.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                reshow()
            End If
        Catch Ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Reads permission columns 22 to 28 from the first row of the user table. A "0" disables the
    ''' matching buttons, and column 22 alone covers add, delete and amend.
    ''' </summary>
    Private Sub FormFeeManage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As DataTable
        ds = StorageCommonA.PublicInfo.UserDt
        Dim Feep As String = ds.Rows(0)(22)
        Dim Fees As String = ds.Rows(0)(23)
        Dim Feecheck As String = ds.Rows(0)(24)
        Dim FeeSign As String = ds.Rows(0)(25)
        Dim Feeover As String = ds.Rows(0)(26)
        Dim Feeauditing As String = ds.Rows(0)(27)
        Dim Feecheck2 As String = ds.Rows(0)(28)
        ds = Nothing
        ' The string is compared with the number 0, so VB converts it implicitly, and a
        ' non-numeric value would throw.
        If Feep = 0 Then
            Me.B_AddFee.Enabled = False
            Me.B_Delete.Enabled = False
            Me.B_Amend.Enabled = False
        End If
        If Fees = 0 Then
            Me.B_Auditing.Enabled = False
        End If
        If Feecheck = 0 Then
            Me.B_Check.Enabled = False
        End If
        If FeeSign = 0 Then
            Me.B_Sign.Enabled = False
        End If
        If Feeover = 0 Then
            Me.B_Over.Enabled = False
        End If
        If Feeauditing = 0 Then
            Me.B_NotAuditing.Enabled = False
        End If
        If Feecheck2 = 0 Then
            Me.B_NotCheck.Enabled = False
        End If
    End Sub

    Private Sub B_NotAuditing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_NotAuditing.Click
        Try
            If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
            If MsgBox("取消审核，确定吗？", MsgBoxStyle.YesNo, "取消审核对话框") = MsgBoxResult.Yes Then
                Dim mu As New StorageCommonA.UpdateData.MassUpdate
                ' Cancelling an audit is refused once a bill is checked, has no bill number, or is
                ' still unaudited.
                If mu.StrEqual(Me.DataGrid1, 18, "1") Or mu.StrEqual(Me.DataGrid1, 2, "") Or mu.StrEqual(Me.DataGrid1, 13, "0") Then
                    MsgBox("所选的帐单部分已经对帐或未生成帐单号或还未审核，本次取消审核退出！")
                    Exit Sub
                End If
                ' The tag goes back to the new-entry state, and the audit number and memo are
                ' cleared. Auditingdate and Auditingperson are overwritten with the current time
                ' and user.
                Dim sql As String = "update fee set tag='新录入',Auditingflag=0, Auditingdate='" & Now & " ',Auditingperson='" & StorageCommonA.PublicInfo.realname & "',Auditingno='',Auditingmemo='' where id in  "
                mu.Update(Me.DataGrid1, sql, 0)
                MsgBox("取消审核成功！")
                reshow()
                mu = Nothing
            End If
        Catch Ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_NotCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_NotCheck.Click
        Try
            If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
            If MsgBox("取消对帐，确定吗？", MsgBoxStyle.YesNo, "取消对帐对话框") = MsgBoxResult.Yes Then
                Dim mu As New StorageCommonA.UpdateData.MassUpdate
                If mu.StrEqual(Me.DataGrid1, 13, "2") Or mu.StrEqual(Me.DataGrid1, 22, "2") Then
                    MsgBox("该帐单已退回，无法进行操作")
                    Exit Sub
                End If
                ' Cancelling a check needs the bills to be checked but not yet signed, and to have
                ' a bill number.
                If mu.StrEqual(Me.DataGrid1, 22, "1") Or mu.StrEqual(Me.DataGrid1, 18, "0") Or mu.StrEqual(Me.DataGrid1, 2, "") Then
                    MsgBox("所选的帐单部分已经签字或未生成帐单号或还没对帐，请重新选择，本次取消对帐退出！")
                    Exit Sub
                End If
                ' The tag is set back to the audited state, so the bills can be checked again with
                ' a new number.
                Dim sql As String = "update fee set tag = '已审核',checkflag=0, checkdate='" & Now & " ',checkperson='' ,checkno='' where id in  "
                mu.Update(Me.DataGrid1, sql, 0)
                MsgBox("取消对帐成功！")
                reshow()
                mu = Nothing
            End If
        Catch Ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Double-clicking a row runs the same gates and edit flow as B_Amend_Click.
    ''' </summary>
    Private Sub DataGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid1.DoubleClick
        Try
            If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
            Dim mu As New StorageCommonA.UpdateData.MassUpdate

            If mu.StrEqual(Me.DataGrid1, 13, "2") Or mu.StrEqual(Me.DataGrid1, 22, "2") Then
                MsgBox("该帐单已退回，无法进行操作")
                Exit Sub
            End If
            If mu.StrEqual(Me.DataGrid1, 13, "1") Or mu.StrEqual(Me.DataGrid1, 18, "1") Or mu.StrEqual(Me.DataGrid1, 22, "1") Or mu.StrEqual(Me.DataGrid1, 27, "1") Then
                MsgBox("所选的帐单部分已经锁定，无法修改！")
                Exit Sub
            End If
            mu = Nothing
            Dim f As New FormFee
            f.t_id.Text = Me.DataGrid1.Item(Me.DataGrid1.CurrentRowIndex, 0).ToString
            If f.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                reshow()
            End If
        Catch Ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        sql1 = ""
        reshow()
    End Sub

    ''' <summary>
    ''' Recomputes the three totals from the selected grid rows only, without querying the database.
    ''' </summary>
    Private Sub B_StatMoney_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_StatMoney.Click
        Try
            Dim dt As New DataTable

            Dim sqltotal, sqltotalA As Double
            sqltotal = 0
            sqltotalA = 0

            dt = CType(Me.DataGrid1.DataSource, DataTable)
            Dim dr As DataRow
            Dim i As Integer
            For i = 0 To dt.Rows.Count - 1
                If Me.DataGrid1.IsSelected(i) Then
                    ' The row is taken through DefaultView, so index i follows the grid's
                    ' displayed order rather than the table's storage order when the view is
                    ' sorted.
                    dr = dt.DefaultView(i).Row
                    sqltotal = sqltotal + dr(6)
                    sqltotalA = sqltotalA + dr(7)
                    dr = Nothing
                End If
            Next
            TextEdit10.Text = sqltotal
            TextEdit11.Text = sqltotalA
            TextEdit12.Text = TextEdit10.Text - TextEdit11.Text
            dt.Dispose()
        Catch Ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
End Class
