' Provides an order search form that builds a filter string from its input controls, passes it to
' OrderDB.Infoview and binds the returned table to DataGrid1 with a row count. Lookup buttons set
' the shared field tb to the editor that triggered them, then open a picker dialog that is handed
' this form. The scheduling button reads the first column of the selected grid rows, so it depends
' on the column list used in the search. On load, the first row of the user table decides whether
' that button is enabled.
Imports StorageDataAccessA
Imports StorageBusniessFacadeA
Imports DevExpress.XtraEditors

Public Class FormInSearch

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ' Binding a new empty table clears the old results, so the count shows 0.
        ClearControl(GroupBox1)
        Dim dt As New DataTable
        DataGrid1.DataSource = dt
        T_Count.Text = CType(DataGrid1.DataSource, DataTable).Rows.Count
        dt.Dispose()
    End Sub

    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        ' Each filled control appends its own clause starting with " and ", and the clauses are
        ' joined in the order written.
        Dim sql As String = ""
        Dim db As New OrderDB

        If T_OrderNo.Text <> "" Then
            ' Doubling apostrophes keeps the text inside the SQL literal, and the trailing % makes
            ' it a prefix match. For example, AB'C becomes LIKE 'AB''C%'.
            sql &= " and 订单编号 LIKE '" & Replace(T_OrderNo.Text, "'", "''") & "%'"
        End If
        If T_billno.Text <> "" Then
            sql &= " and 委托号 LIKE '" & Replace(T_billno.Text, "'", "''") & "%'"
        End If
        If B_State.Text <> "" Then
            sql &= " and 状态 LIKE '" & Replace(B_State.Text, "'", "''") & "%'"
        End If
        If B_Customer.Text <> "" Then
            ' The customer text is split with LeftStr and RightStr into code and name filters, and
            ' apostrophes are swapped for the ‘ character rather than doubled.
            sql &= " and 货主编号 LIKE '" & Replace(StorageCommonA.StrOp.LeftStr(B_Customer.Text), "'", "‘") & "%'"
        End If
        If B_Customer.Text <> "" Then
            sql &= " and 货主名称 LIKE '" & Replace(StorageCommonA.StrOp.RightStr(B_Customer.Text), "'", "‘") & "%'"
        End If
        If B_Person.Text <> "" Then
            ' The salesperson must match exactly, not by prefix.
            sql &= " and 销售人 = '" & Replace(B_Person.Text, "'", "''") & "'"
        End If
        ' Date and time texts are joined with a space before DateLiteral parses them.
        Dim RInDt1 As String = RInDate1.Text & " " & RInTime1.Text
        Dim RInDt2 As String = RInDate2.Text & " " & RInTime2.Text
        Dim InDt1 As String = InDate1.Text & " " & InTime1.Text
        Dim InDt2 As String = InDate2.Text & " " & InTime2.Text
        ' A range is applied only when its start date is filled, and an empty end date means now.
        ' If only the end date is filled, no time filter is added.
        If RInDate1.Text <> "" Then
            If RInDate2.Text = "" Then
                RInDt2 = Now
            End If
            sql &= " and 预计入库时间 between #" & DateLiteral(RInDt1) & "# and #" & DateLiteral(RInDt2) & "#"
        End If
        If InDate1.Text <> "" Then
            If InDate2.Text = "" Then
                InDt2 = Now
            End If
            sql &= " and 录入时间 between #" & DateLiteral(InDt1) & "# and #" & DateLiteral(InDt2) & "#"
        End If
        ' [id] is column 0, which B_InAttemper_Click reads from the default view.
        DataGrid1.DataSource = db.Infoview("[id],状态,订单编号,委托号,货主编号,货主名称,计费方式,销售人,价值,件数,体积,重量,录入人,录入时间,修改人,修改时间,预计入库时间,预计出库时间,备注", "" & sql & "", "")
        T_Count.Text = CType(DataGrid1.DataSource, DataTable).Rows.Count
        Dim dg As New StorageBusniessFacadeA.FormOrderDG(DataGrid1)
        dg.getFormatDataGrid()
    End Sub

    ''' <summary>
    ''' CDate parses using the current culture, but the output uses a fixed invariant format, so the
    ''' # literal does not depend on regional settings.
    ''' </summary>
    Private Shared Function DateLiteral(ByVal value As String) As String
        Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub B_Customer_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Customer.ButtonClick
        Try
            ' tb is set before the picker opens, so it names the target editor while the dialog
            ' runs.
            tb = B_Customer
            Dim f As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTCustomerInfo, "Customer", "viewCustomer", "StorageCommonA.FormAddCustomer", "1", "2", 3, 4, "货主")
            f.a = Me
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_InAttemper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_InAttemper.Click
        Try
            Dim f As New FormInAttemper
            ' Starting with " (0" means every selected id is added after a comma. Ids 5 and 9 give
            ' " (0,5,9", with no closing parenthesis added here.
            Dim billno As String = " (0"
            Dim j As Integer
            Dim m As Integer
            Dim _dt As New DataTable
            If DataGrid1.VisibleRowCount = 0 Then
                Exit Sub
            End If
            m = 0

            ' _dt now refers to the bound table, not the new one created above.
            _dt = DataGrid1.DataSource
            Dim LineNo1 As Integer = 0
            ' Grid row j is matched to row j of the default view, which follows the grid's sort.
            For j = LineNo1 To CType(DataGrid1.DataSource, DataTable).Rows.Count - 1
                If DataGrid1.IsSelected(j) Then
                    billno = billno & "," & _dt.DefaultView(j).Item(0)
                    m = m + 1
                End If
            Next
            ' sqlBac is set before the count check, but the dialog opens only when at least one
            ' row was selected.
            f.sqlBac = billno
            If m = 0 Then
                MsgBox("请选中至少一条记录")
                Exit Sub
            End If
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Person_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Person.ButtonClick
        Try
            tb = B_Person
            Dim f As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "用户")
            f.a = Me
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub FormInSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ck As String
        ' Column 3 of the first user row must be numeric. A value of 0 disables scheduling, and
        ' any other value leaves it enabled.
        ck = StorageCommonA.PublicInfo.UserDt.Rows(0).Item(3)
        If CDbl(ck) = 0 Then
            Me.B_InAttemper.Enabled = False
        End If
    End Sub
End Class
