' Runs the search screen for stored goods. B_Enter_Click turns each filled-in filter control into
' a condition, hands the combined string to OrderDB.GoodsInfoview, and binds the returned
' DataTable to DataGrid1, with its row count shown in T_Count. The ButtonClick handlers fill
' filter editors through picker dialogs before a search, and B_clear_Click resets both the filters
' and the grid. The grid's bound DataTable is the state shared with the row removal handler, which
' edits it, and the print handler, which copies it into an Excel template. DateCriteria and
' StateCriteria check and normalise date and state text while the condition is built.
Partial Public Class FormInfoSearch
    Inherits StorageCommonA.FormCss

#Region "物品属性"
    ''' <summary>
    ''' Builds criteria by appending one clause for each non-empty control, so clause order follows
    ''' the code and an empty form yields an empty string. Any exception from parsing, the query or
    ''' grid formatting is caught at the end and only its description is shown. In that case the
    ''' grid keeps its previous contents, because DataSource is assigned only after the query
    ''' returns.
    ''' </summary>
    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click
        Try
            Dim criteria As String = ""
            Dim na1, na2, na3, na4, na5, na6, na7, na8, na9, na10, na11, na12, na13 As String
            Dim tempOrder As New StorageDataAccessA.OrderDB
            Dim t_table As New DataTable

            '按照各种条件筛选
            If Me.T_BillNo.Text <> "" Then
                ' Number-like text fields use LIKE with a trailing %, so they match by prefix:
                ' typing AB finds AB01 and AB99. Each single quote is doubled first, so a'b
                ' becomes a''b and stays inside the quoted literal.
                criteria += " and 委托号 LIKE '" + Me.T_BillNo.Text.Replace("'", "''") + "%'"
            End If

            If Me.T_OrderNo.Text <> "" Then
                criteria += " and 订单编号 LIKE '" + Me.T_OrderNo.Text.Replace("'", "''") + "%'"
            End If
            If Me.B_Storage.Text <> "" Then
                ' Unlike the other text filters, the pallet value gets no trailing %. LIKE here
                ' therefore matches only whole values, unless the user types a wildcard.
                criteria += " and 托盘号 LIKE '" + Me.B_Storage.Text.Replace("'", "''") + "'"

            End If
            If Me.T_GoodsName.Text <> "" Then
                criteria += " and 货物名称 LIKE '" + Me.T_GoodsName.Text.Replace("'", "''") + "%'"
            End If
            If Me.B_GoodsType.Text <> "" Then
                ' The single goods-type text is split in two. The LeftStr part filters 货物大类 and
                ' the RightStr part filters 货物小类, and both are matched as prefixes.
                criteria += " and 货物大类 LIKE '" + StorageCommonA.StrOp.LeftStr(Me.B_GoodsType.Text).Replace("'", "''") + "%' and 货物小类 LIKE '" + StorageCommonA.StrOp.RightStr(Me.B_GoodsType.Text).Replace("'", "''") + "%'"
            End If

            If Me.B_InCheckPerson.Text <> "" Then
                ' Person filters compare with = rather than LIKE, so the text must equal the
                ' stored value exactly. The picker handlers further down write into these editors.
                criteria += " and 入库检验人 ='" + Me.B_InCheckPerson.Text.Replace("'", "''") + "'"
            End If
            If Me.B_InAttemperPerson.Text <> "" Then
                criteria += " and 调度人 ='" + Me.B_InAttemperPerson.Text.Replace("'", "''") + "'"
            End If
            If Me.B_InPerson.Text <> "" Then
                criteria += " and 入库人 ='" + Me.B_InPerson.Text.Replace("'", "''") + "'"
            End If
            If Me.B_MovePerson.Text <> "" Then
                criteria += " and 移库人 ='" + Me.B_MovePerson.Text.Replace("'", "''") + "'"

            End If
            If Me.B_OutCheckPerson.Text <> "" Then
                criteria += " and 出库检验人 ='" + Me.B_OutCheckPerson.Text.Replace("'", "''") + "'"

            End If
            If Me.B_OutPerson.Text <> "" Then
                criteria += " and 出库人 ='" + Me.B_OutPerson.Text.Replace("'", "''") + "'"

            End If


            If Me.T_InCheckNo.Text <> "" Then
                criteria += " and 入库检验号 LIKE '" + Me.T_InCheckNo.Text.Replace("'", "''") + "%'"
            End If

            If Me.t_InAttemperNo.Text <> "" Then
                criteria += " and 调度号 LIKE '" + Me.t_InAttemperNo.Text.Replace("'", "''") + "%'"
            End If

            If Me.t_InNo.Text <> "" Then
                criteria += " and 入库号 LIKE '" + Me.t_InNo.Text.Replace("'", "''") + "%'"
            End If

            If Me.t_MoveNo.Text <> "" Then
                criteria += " and 移库号 LIKE '" + Me.t_MoveNo.Text.Replace("'", "''") + "%'"
            End If
            If Me.B_OutCheckNo.Text <> "" Then
                criteria += " and 出库检验号 LIKE '" + Me.B_OutCheckNo.Text.Replace("'", "''") + "%'"
            End If


            If Me.T_OutNo.Text <> "" Then
                criteria += " and 出库号 LIKE '" + Me.T_OutNo.Text.Replace("'", "''") + "%'"
            End If


            ' Each bound is the date text and the time text joined by a space. If the time is
            ' empty, the string ends in a space, which DateTime.Parse still accepts, and the bound
            ' then falls at midnight.
            na1 = Me.InCheckDate1.Text + " " + Me.InCheckTime1.Text
            na2 = Me.InCheckDate2.Text + " " + Me.InCheckTime2.Text
            na3 = Me.InDate1.Text + " " + Me.InTime1.Text
            na4 = Me.InDate2.Text + " " + Me.InTime2.Text
            na5 = Me.InAttemperDate1.Text + " " + Me.InAttemperTime1.Text
            na6 = Me.InAttemperDate2.Text + " " + Me.InAttemperTime2.Text
            na7 = Me.MoveDate1.Text + " " + Me.MoveTime1.Text
            na8 = Me.MoveDate2.Text + " " + Me.MoveTime2.Text

            na9 = Me.OutCheckDate1.Text + " " + Me.OutCheckTime1.Text
            na10 = Me.OutCheckDate2.Text + " " + Me.OutCheckTime2.Text

            na11 = Me.OutDate1.Text + " " + Me.OutTime1.Text
            na12 = Me.OutDate2.Text + " " + Me.OutTime2.Text

            na13 = Me.InputDate1.Text + " " + Me.InputTime1.Text
            Dim na14 As String = Me.InputDate2.Text + " " + Me.InputTime2.Text


            ' A range clause is added only when the start date is filled, so an end date on its
            ' own is ignored. A missing end is replaced by Now, converted to text in the current
            ' culture, so the range runs from the start up to the moment of the search.
            If Me.InCheckDate1.Text <> "" Then
                If Me.InCheckDate2.Text = "" Then
                    na2 = Now
                End If
                ' DateCriteria throws on unparseable text, which sends the whole search into the
                ' catch. The text as typed, not a reformatted date, goes between the # delimiters.
                criteria += " and 入库检验时间 between #" + DateCriteria(na1) + "# and #" + DateCriteria(na2) + "#"
            End If

            If Me.InDate1.Text <> "" Then
                If Me.InDate2.Text = "" Then
                    na4 = Now
                End If
                criteria += " and 入库时间 between #" + DateCriteria(na3) + "# and #" + DateCriteria(na4) + "#"
            End If

            If Me.InAttemperDate1.Text <> "" Then
                If Me.InAttemperDate2.Text = "" Then
                    na6 = Now
                End If
                criteria += " and 调度时间 between #" + DateCriteria(na5) + "# and #" + DateCriteria(na6) + "#"
            End If



            If Me.MoveDate1.Text <> "" Then
                If Me.MoveDate2.Text = "" Then
                    na8 = Now
                End If
                criteria += " and 移库时间 between #" + DateCriteria(na7) + "# and #" + DateCriteria(na8) + "#"
            End If

            If Me.OutCheckDate1.Text <> "" Then
                If Me.OutCheckDate2.Text = "" Then
                    na10 = Now
                End If
                criteria += " and 出库检验时间 between #" + DateCriteria(na9) + "# and #" + DateCriteria(na10) + "#"
            End If

            If Me.OutDate1.Text <> "" Then
                If Me.OutDate2.Text = "" Then
                    na12 = Now
                End If
                criteria += " and 出库时间 between #" + DateCriteria(na11) + "# and #" + DateCriteria(na12) + "#"
            End If


            If Me.InputDate1.Text <> "" Then
                If Me.InputDate2.Text = "" Then
                    na14 = Now
                End If

                criteria += " and 录入时间 between #" + DateCriteria(na13) + "# and #" + DateCriteria(na14) + "#"
            End If

            ' Each state filter contributes its LeftStr part as an unquoted integer. A non-numeric
            ' prefix throws and ends the search in the catch.
            If (Me.B_InCheckState.Text <> "") Then
                criteria += " and 入库检验状态=" + StateCriteria(Me.B_InCheckState.Text) & " "
            End If

            If (Me.B_InAttemperState.Text <> "") Then
                criteria += " and 调度状态=" + StateCriteria(Me.B_InAttemperState.Text) & " "
            End If

            If (Me.C_Inflag.Text <> "") Then
                criteria += " and 入库状态=" + StateCriteria(Me.C_Inflag.Text) & " "
            End If

            If (Me.C_MoveFlag.Text <> "") Then
                criteria += " and 移库状态=" + StateCriteria(Me.C_MoveFlag.Text) & " "

            End If

            If (Me.B_OutCheckState.Text <> "") Then
                criteria += " and 出库检验状态=" + StateCriteria(Me.B_OutCheckState.Text) & " "

            End If

            If (Me.B_OutState.Text <> "") Then
                criteria += " and 出库状态=" + StateCriteria(Me.B_OutState.Text) & " "

            End If


            ' criteria is either empty or a run of clauses that each start with " and ". It is
            ' passed whole, with every column requested and the rows sorted by 库位号 descending.
            t_table = tempOrder.GoodsInfoview("*", "" + criteria + "", " Order by 库位号 DESC ")

            Me.DataGrid1.DataSource = t_table
            ' The count comes from the bound table's Rows, so it is the number of rows returned by
            ' the query.
            Me.T_Count.Text = CType(Me.DataGrid1.DataSource, DataTable).Rows.Count
            ' A new formatter is created for each search and applied only after the new table is
            ' bound.
            Dim mydatagridfromat As New StorageBusniessFacadeA.FormGoodsInfoDG(Me.DataGrid1)
            mydatagridfromat.getFormatDataGrid()
            t_table.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Validates a date text with DateTime.Parse in the current culture and returns the text
    ''' unchanged. Its only effect is to throw on input that is not a date, so a bad date stops the
    ''' query before it is sent.
    ''' </summary>
    Private Shared Function DateCriteria(ByVal text As String) As String
        Dim parsed As DateTime = DateTime.Parse(text)
        Return text
    End Function

    ''' <summary>
    ''' Normalises a state selection to a plain integer string. The LeftStr result is parsed with
    ''' the invariant culture and printed back, so a left part of "01" becomes "1", and anything
    ''' non-numeric throws FormatException.
    ''' </summary>
    Private Shared Function StateCriteria(ByVal text As String) As String
        Dim state As Integer = Integer.Parse(StorageCommonA.StrOp.LeftStr(text), System.Globalization.CultureInfo.InvariantCulture)
        Return state.ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub B_InCheckPerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_InCheckPerson.ButtonClick
        Try
            ' tb is set to the pressed editor and a to this form before ShowDialog, so both
            ' assignments must stay ahead of it. The dialog is disposed as soon as it closes. The
            ' same steps, over the same user data, repeat in each person picker below.
            tb = Me.B_InCheckPerson
            Dim tempForm As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "", 4, 3, "用户")
            tempForm.a = Me
            tempForm.ShowDialog()
            tempForm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_OutCheckPerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_OutCheckPerson.ButtonClick
        Try
            tb = Me.B_OutCheckPerson
            Dim tempForm As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "", 4, 3, "用户")
            tempForm.a = Me
            tempForm.ShowDialog()
            tempForm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_OutPerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_OutPerson.ButtonClick
        Try
            tb = Me.B_OutPerson
            Dim tempForm As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "", 4, 3, "用户")
            tempForm.a = Me
            tempForm.ShowDialog()
            tempForm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_MovePerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_MovePerson.ButtonClick
        Try
            tb = Me.B_MovePerson
            Dim tempForm As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "", 4, 3, "用户")
            tempForm.a = Me
            tempForm.ShowDialog()
            tempForm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_GoodsType_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_GoodsType.ButtonClick
        Try
            tb = Me.B_GoodsType
            ' Follows the person pickers but uses goods-type data and a different fifth argument.
            ' B_GoodsType is assigned to tb here, and B_Enter_Click later splits that editor's
            ' text into two category filters.
            Dim tempform As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTGoodsTypeInfo, "GoodsType", "viewGoodsType", "StorageCommonA.FormAddGoodsType", "2", "3", 4, 3, "货物分类")
            tempform.a = Me
            tempform.ShowDialog()
            tempform.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub B_Storage_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Storage.ButtonClick
        Try

            Dim tempform As New WinformsB.FormDepotAdm
            ' The pallet number is copied only when the dialog returns Yes. Any other result
            ' leaves B_Storage unchanged.
            If tempform.ShowDialog() = System.Windows.Forms.DialogResult.Yes Then
                Me.B_Storage.Text = tempform.SalverNo
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub B_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_clear.Click
        ' Clears the filter controls inside GroupBox1 and binds an empty table, so the grid shows
        ' nothing and T_Count shows 0.
        StorageCommonA.FormCss.ClearControl(Me.GroupBox1)
        Dim dt As New DataTable
        Me.DataGrid1.DataSource = dt
        Me.T_Count.Text = CType(Me.DataGrid1.DataSource, DataTable).Rows.Count
        dt.Dispose()
    End Sub


    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        ' Close is followed by Dispose, so nothing on this form may be used after this handler
        ' runs.
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub B_InPerson_ButtonClick1(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_InPerson.ButtonClick
        Try
            tb = Me.B_InPerson
            Dim tempForm As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "", 4, 3, "用户")
            tempForm.a = Me
            tempForm.ShowDialog()
            tempForm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_InAttemperPerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_InAttemperPerson.ButtonClick
        Try

            tb = Me.B_InAttemperPerson
            Dim tempForm As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "", 4, 3, "用户")
            tempForm.a = Me
            tempForm.ShowDialog()
            tempForm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click

        Dim t As New DataTable
        ' With no bound table there is nothing to remove. The cast below expects a DataTable,
        ' which is what B_Enter_Click and B_clear_Click bind.
        If Me.DataGrid1.DataSource Is Nothing Then Exit Sub
        t = CType(Me.DataGrid1.DataSource, DataTable)
        Dim dataV As DataView
        Dim iCount As Integer
        Dim arr As New ArrayList
        dataV = t.DefaultView
        ' The selected rows are gathered from the view first and deleted afterwards, so they
        ' match the grid in any sort order.
        For iCount = 0 To dataV.Count - 1
            ' IsSelected takes a position in the view, so selection is checked against dataV
            ' rather than against t.Rows.
            If Me.DataGrid1.IsSelected(iCount) Then
                arr.Add(dataV(iCount).Row)
            End If
        Next
        For iCount = 0 To arr.Count - 1
            ' AcceptChanges then removes them all at once. Nothing here writes the removal back
            ' to the database.
            CType(arr(iCount), DataRow).Delete()
        Next
        t.AcceptChanges()

    End Sub

    Private Sub B_PrintInAttemper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_PrintInAttemper.Click
        Dim t As New DataTable
        ' Exits before Excel is started when the grid has no visible rows.
        If Me.DataGrid1.VisibleRowCount = 0 Then Exit Sub
        Dim excelapp As New Excel.Application()
        '关联的工作簿
        t = CType(Me.DataGrid1.DataSource, DataTable)
        ' The template must sit next to the executable. A missing file throws here, after Excel
        ' is quit.
        Dim workbook As Excel.Workbook
        Try
            ' The workbook path is built from the application's startup folder plus the fixed file
            ' name InAttemper.xls.
            workbook = excelapp.Workbooks.Open("" & Application.StartupPath & "\" & "InAttemper.xls")
        Catch ex As Exception
            excelapp.Quit()
            Throw
        End Try
        '关联的工作表
        Dim worksheet As Excel.Worksheet = CType(workbook.ActiveSheet, Excel.Worksheet)

        Dim i As Integer
        ' Row i of the table goes to sheet row i + 4, so the first record lands on row 4 and rows
        ' 1 to 3 keep the template's header. Columns are read by position (6, 4, 2, 3 … 41, 40),
        ' so the table needs at least 42 columns. Any change in the column order of the
        ' GoodsInfoview result shifts what prints in the 13 sheet columns.
        For i = 0 To t.Rows.Count - 1
            worksheet.Cells(i + 4, 1) = t.Rows(i).Item(6)
            worksheet.Cells(i + 4, 2) = t.Rows(i).Item(4)
            worksheet.Cells(i + 4, 3) = t.Rows(i).Item(2)
            worksheet.Cells(i + 4, 4) = t.Rows(i).Item(3)
            worksheet.Cells(i + 4, 5) = t.Rows(i).Item(7)
            worksheet.Cells(i + 4, 6) = t.Rows(i).Item(8)
            worksheet.Cells(i + 4, 7) = t.Rows(i).Item(16)
            worksheet.Cells(i + 4, 8) = t.Rows(i).Item(11)
            worksheet.Cells(i + 4, 9) = t.Rows(i).Item(12)
            worksheet.Cells(i + 4, 10) = t.Rows(i).Item(14)
            worksheet.Cells(i + 4, 11) = t.Rows(i).Item(15)
            worksheet.Cells(i + 4, 12) = t.Rows(i).Item(41)
            worksheet.Cells(i + 4, 13) = t.Rows(i).Item(40)

        Next

        '显示已关联的工作簿
        excelapp.Visible = True

        ' Gridlines are switched on for printing before the preview opens. PrintPreview waits
        ' until the preview is closed, and only then is Excel quit and the reference dropped.
        excelapp.ActiveSheet.PageSetup.PrintGridlines = True
        worksheet.PrintPreview()
        excelapp.Quit()
        excelapp = Nothing

    End Sub


End Class
