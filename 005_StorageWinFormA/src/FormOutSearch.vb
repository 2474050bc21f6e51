Imports StorageDataAccessA
Imports StorageCommonA
Imports StorageBusniessFacadeA
Imports MyControl
Partial Public Class FormOutSearch
    Inherits StorageCommonA.FormCss

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化
    End Sub

    Dim str As String

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub
    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ' Resetting the inputs inside GroupBox2 and binding a fresh empty DataTable makes the grid
        ' blank and the count box show 0, so a later dispatch finds no rows to pick.
        StorageCommonA.FormCss.ClearControl(Me.GroupBox2)
        Dim dt As New DataTable
        Me.DataGrid1.DataSource = dt
        Me.T_Count.Text = CType(Me.DataGrid1.DataSource, DataTable).Rows.Count
    End Sub

    ''' <summary>
    ''' Collects the ids of the selected grid rows into a text list that starts " (0" and gives it
    ''' to FormOutAttemper as sqlBac; if rows with ids 5 and 9 are selected, the list is " (0,5,9",
    ''' and the leading 0 lets every id be appended after a comma.
    ''' </summary>
    Private Sub B_OutAttemper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_OutAttemper.Click
        Try
            Dim f As New FormOutAttemper

            Dim sqlBac As String = " (0"
            Dim oDtSelection As New DataTable
            ' With no visible rows there is nothing to select, so the dialog never opens.
            If Me.DataGrid1.VisibleRowCount = 0 Then
                Exit Sub
            End If
            Dim i As Integer = 0
            oDtSelection = CType(Me.DataGrid1.DataSource, DataTable)
            ' Rows are walked in DefaultView order, the same order the grid shows, so
            ' IsSelected(j) and DefaultView(j) refer to the same row; column 0 is [id] because of
            ' the column list used in B_Search_Click.
            For j As Integer = 0 To oDtSelection.DefaultView.Count - 1
                If Me.DataGrid1.IsSelected(j) = True Then
                    '刷选 
                    sqlBac = sqlBac & "," & oDtSelection.DefaultView(j)(0)
                    i += 1
                End If
            Next
            f.sqlBac = sqlBac
            ' The count, not the list text, decides whether anything was chosen, because the list
            ' always holds the leading 0.
            If i = 0 Then
                MsgBox("请选中至少一条记录")
                Exit Sub
            End If
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            ' Any failure, including one from the dispatch dialog itself, only shows the Err
            ' description and leaves this form open.
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        ' str is cleared on each search, then each filled box adds one clause that begins with "
        ' and ", so the result is either empty or a chain of conditions passed to Infoview.
        str = ""
        Dim DbA As New StorageDataAccessA.OrderDB
        If Not Me.T_OrderNo.Text = "" Then
            ' Quotes in typed text are doubled so they stay inside the literal, and a trailing %
            ' makes the match a prefix match.
            str = str & " and 订单编号 LIKE '" & Replace(Me.T_OrderNo.Text, "'", "''") & "%'"
        End If
        If Not Me.T_billno.Text = "" Then
            str = str & " and 委托号 LIKE '" & Replace(Me.T_billno.Text, "'", "''") & "%'"
        End If
        If Not Me.B_Customer.Text = "" Then
            ' The customer box feeds two filters: StrOp.LeftStr of its text is matched against
            ' 货主编号, and StrOp.RightStr against 货主名称, with straight quotes replaced by the ‘
            ' character.
            str = str & " and 货主编号 LIKE '" & Replace(StrOp.LeftStr(Me.B_Customer.Text), "'", "‘") & "%'"
        End If
        If Not Me.B_Customer.Text = "" Then
            str = str & " and 货主名称 LIKE '" & Replace(StrOp.RightStr(Me.B_Customer.Text), "'", "‘") & "%'"
        End If
        If Not Me.B_Person.Text = "" Then
            str = str & " and 销售人 = '" & Replace(Me.B_Person.Text, "'", "''") & "'"
        End If
        If Not Me.t_InPerson.Text = "" Then
            str = str & " and 入库人 = '" & Replace(Me.t_InPerson.Text, "'", "''") & "'"
        End If
        If Not Me.t_InNo.Text = "" Then
            str = str & " and 入库号 LIKE '" & Replace(Me.t_InNo.Text, "'", "''") & "%'"
        End If
        If Not Me.C_Inflag.Text = "" Then
            ' The status combos are filtered by exact equality on StrOp.LeftStr of the chosen
            ' text, without quote handling.
            str = str & " and 入库状态 = '" & StrOp.LeftStr(Me.C_Inflag.Text) & "'"
        End If
        If Not Me.t_MovePerson.Text = "" Then
            str = str & " and 移库人 = '" & Replace(Me.t_MovePerson.Text, "'", "''") & "'"
        End If
        If Not Me.t_MoveNo.Text = "" Then
            str = str & " and 移库号 LIKE '" & Replace(Me.t_MoveNo.Text, "'", "''") & "%'"
        End If
        If Not Me.C_MoveFlag.Text = "" Then
            str = str & " and 移库状态 = '" & StrOp.LeftStr(Me.C_MoveFlag.Text) & "'"
        End If
        ' Each bound joins a date box and its time box with a space, so a range covers exact times
        ' and not only whole days.
        Dim dimeRInDate1, dimeRInDate2, dimeROutDate1, dimeROutDate2, dimeInDate1, dimeInDate2, dimeMoveDate1, dimeMoveDate2 As String
        dimeRInDate1 = Me.RInDate1.Text & " " & Me.RInTime1.Text
        dimeRInDate2 = Me.RInDate2.Text & " " & Me.RInTime2.Text
        dimeROutDate1 = Me.ROutDate1.Text & " " & Me.ROutTime1.Text
        dimeROutDate2 = Me.ROutDate2.Text & " " & Me.ROutTime2.Text
        dimeInDate1 = Me.InDate1.Text & " " & Me.InTime1.Text
        dimeInDate2 = Me.InDate2.Text & " " & Me.InTime2.Text
        dimeMoveDate1 = Me.MoveDate1.Text & " " & Me.MoveTime1.Text
        dimeMoveDate2 = Me.MoveDate2.Text & " " & Me.MoveTime2.Text
        ' Only the start date switches a range filter on; an end date given without a start is
        ' ignored, and a blank end becomes Now, so the range runs up to the moment of the search.
        If Not Me.RInDate1.Text = "" Then
            If Me.RInDate2.Text = "" Then
                dimeRInDate2 = Now
            End If
            ' Both bounds are wrapped in # so they are read as date literals in the clause.
            Me.str = str & " and 预计入库时间 between #" & dimeRInDate1 & "# and #" & dimeRInDate2 & "#"
        End If
        If Not Me.ROutDate1.Text = "" Then
            If Me.ROutDate2.Text = "" Then
                dimeROutDate2 = Now
            End If
            Me.str = str & " and 预计出库时间 between #" & dimeROutDate1 & "# and #" & dimeROutDate2 & "#"
        End If
        If Not Me.InDate1.Text = "" Then
            If Me.InDate2.Text = "" Then
                dimeInDate2 = Now
            End If
            Me.str = str & " and 入库时间 between #" & dimeInDate1 & "# and #" & dimeInDate2 & "#"
        End If
        If Not Me.MoveDate1.Text = "" Then
            If Me.MoveDate2.Text = "" Then
                dimeMoveDate2 = Now
            End If
            Me.str = str & " and 移库时间 between #" & dimeMoveDate1 & "# and #" & dimeMoveDate2 & "#"
        End If
        ' The grid is bound to whatever table Infoview returns for this column list and the built
        ' conditions, and [id] comes first so the dispatch step can read it as column 0.
        Me.DataGrid1.DataSource = DbA.Infoview("[id],状态,订单编号,委托号,货主编号,货主名称,计费方式,销售人,价值,件数,体积,重量,录入人,录入时间,修改人,修改时间,预计入库时间,预计出库时间,备注", "" & str & "", "")
        Me.T_Count.Text = CType(Me.DataGrid1.DataSource, DataTable).Rows.Count
        ' Formatting runs after binding, because FormOrderDG works on the grid that was passed in
        ' and its current data.
        Dim DataGridFDate As New StorageBusniessFacadeA.FormOrderDG(Me.DataGrid1)
        DataGridFDate.getFormatDataGrid()
    End Sub

    Private Sub t_InPerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles t_InPerson.ButtonClick
        Try
            ' The three person lookups and the customer lookup all follow one pattern: set tb to
            ' the editor, open a modal Base dialog with this form as a, and dispose it when it
            ' closes.
            tb = Me.t_InPerson
            Dim SearchForm As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "人员")
            SearchForm.a = Me
            SearchForm.ShowDialog()
            SearchForm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub t_MovePerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles t_MovePerson.ButtonClick
        Try
            tb = Me.t_MovePerson
            Dim SearchForm As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "人员")
            SearchForm.a = Me
            SearchForm.ShowDialog()
            SearchForm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub B_Person_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Person.ButtonClick
        Try
            tb = Me.B_Person
            Dim SearchForm As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "人员")
            SearchForm.a = Me
            SearchForm.ShowDialog()
            SearchForm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Customer_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Customer.ButtonClick
        Try
            tb = Me.B_Customer
            ' Unlike the person lookups, this one uses the customer table and passes "1" and "2"
            ' where the others pass "2" and an empty string.
            Dim SearchForm As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTCustomerInfo, "Customer", "viewCustomer", "StorageCommonA.FormAddCustomer", "1", "2", 3, 4, "货主")
            SearchForm.a = Me
            SearchForm.ShowDialog()
            SearchForm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub FormOutSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '只能出库员
        Dim user As String
        ' Column 6 of the first row of UserDt is compared with 0; a value of 0 turns off the
        ' dispatch button, so that user can search but not dispatch.
        user = StorageCommonA.PublicInfo.UserDt.Rows(0)(6)
        If user = 0 Then B_OutAttemper.Enabled = False

    End Sub
End Class
