' Reads an Excel sheet chosen by the user into a grid preview, then imports the previewed rows as
' orders or as goods records. Each path picker opens the file in Excel and keeps its path in the
' picker text only when row 1, column 2 holds the expected header. Each preview button reads rows
' 2 onward into a new DataTable, binds it to DataGrid1, clears the other path and enables only its
' matching load button. The load buttons read DataGrid1.DataSource back as a DataTable and save it
' row by row through OrderDB or GoodsDB, clearing the grid after success.
Imports StorageCommonA
Imports StorageDataAccessA
Public Class FormBatchLoad

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Saves each previewed order row once every row's customer is known; unknown names are
    ''' listed and nothing is saved. Another error at any row jumps to the catch, and rows saved
    ''' before it stay saved.
    ''' </summary>
    Private Sub B_LoadOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_LoadOrder.Click
        Try
            ' This empty table is replaced by the grid's data source below, so the assignment
            ' works only when a preview has bound a DataTable there.
            Dim xsdate As DataTable = New DataTable()
            Dim O_OrderDB As OrderDB = New OrderDB()
            Dim C_CustomerDB As CustomerDB = New CustomerDB()
            ' The count is zero before any preview and after a successful import clears the grid,
            ' so a load with nothing to save stops here.
            If Me.DataGrid1.VisibleRowCount = 0 Then
                MsgBox("请先预览后再导入")
                Exit Sub
            End If
            Dim oWeight As String = ""
            Dim oVolume As String
            Dim oLPrice As String = ""
            Dim oSPrice As String = ""
            Dim oOtPrice As String = ""
            ' Brackets are needed because Like is a Visual Basic keyword.
            Dim [like] As String = ""
            Dim Remark As String = ""
            xsdate = DataGrid1.DataSource
            Dim C_code, C_Name, O_code, New_code, S_Type, Saler, Sold_Date, GoodsNumber As String
            ' The prefix doubles as a marker: if no name is appended, the string still equals it
            ' and the check below lets the import go on. With rows naming A and B where only B is
            ' unknown, the message becomes the prefix followed by "B/".
            Dim names As String = "请检查以下客户名称： "
            For i As Integer = 0 To xsdate.Rows.Count - 1
                ' Column 1 of each row is passed for the ? placeholder and looked up among
                ' customers with Isdel=0. A name with no match is appended, and a missing name on
                ' two rows is listed twice.
                If New DBOP.DBOPA().search("select id from [Customer] where Isdel=0 and CompanyName = ?", xsdate.Rows(i).Item(1)).Tables(0).Rows.Count = 0 Then
                    names = names & xsdate.Rows(i).Item(1).ToString & "/"
                End If
            Next
            If names <> "请检查以下客户名称： " Then
                MsgBox(names)
                Exit Sub
            End If
            For i As Integer = 0 To xsdate.Rows.Count - 1
                oWeight = ""
                oVolume = ""
                oLPrice = ""
                oSPrice = ""
                oOtPrice = ""
                [like] = ""
                Remark = ""
                ' Columns 0, 2 and 3 are assigned without a DBNull check, so an empty cell there
                ' throws at that row and reaches the catch.
                O_code = xsdate.Rows(i).Item(0)
                C_Name = xsdate.Rows(i).Item(1)
                ' Every name was found above. Doubled quotes keep the name inside the SQL literal.
                C_code = C_CustomerDB.Infoview("CompanyCode", " and CompanyName='" & Replace(C_Name, "'", "''") & "'", "").Rows(0).Item(0)
                GoodsNumber = xsdate.Rows(i).Item(2)
                S_Type = xsdate.Rows(i).Item(3)
                ' Empty cells skip the assignment. These variables are cleared at the start of each
                ' row, so an empty cell saves an empty value.
                If Not IsDBNull(xsdate.Rows(i).Item(4)) Then
                    oLPrice = xsdate.Rows(i).Item(4)
                End If
                If Not IsDBNull(xsdate.Rows(i).Item(5)) Then
                    oWeight = xsdate.Rows(i).Item(5)
                End If
                ' Column 6 is checked for DBNull like the others, so an empty cell saves an empty
                ' value.
                If Not IsDBNull(xsdate.Rows(i).Item(6)) Then
                    oVolume = xsdate.Rows(i).Item(6)
                End If
                If Not IsDBNull(xsdate.Rows(i).Item(7)) Then
                    oSPrice = xsdate.Rows(i).Item(7)
                End If
                If Not IsDBNull(xsdate.Rows(i).Item(8)) Then
                    oOtPrice = xsdate.Rows(i).Item(8)
                End If
                If Not IsDBNull(xsdate.Rows(i).Item(9)) Then
                    [like] = xsdate.Rows(i).Item(9)
                End If
                If Not IsDBNull(xsdate.Rows(i).Item(10)) Then
                    Remark = xsdate.Rows(i).Item(10)
                End If
                ' Now is stored through a String variable, so each row gets the import time in the
                ' current culture's date format, not a date from the sheet.
                Sold_Date = Now
                ' Tag and ID are form-level values handed to save; both are set again for every
                ' row, so nothing from an earlier row carries over.
                Me.Tag = "未入库"
                Me.ID = ""
                ' add() is called once per row and its result prefixed with "Y"; importing 5 rows
                ' makes 5 calls.
                New_code = "Y" + O_OrderDB.add()
                ' The current user's real name is recorded as the seller on every imported row.
                Saler = PublicInfo.Realname
                O_OrderDB.save(Me.ID, Me.Tag, O_code, New_code, C_code, C_Name, Sold_Date, oVolume, S_Type, oWeight, oLPrice, oSPrice, oOtPrice, GoodsNumber, Remark, [like], Saler)
            Next
            MsgBox("导入成功")
            ' With the source cleared, VisibleRowCount is zero, so pressing load again without a
            ' new preview is refused instead of saving the rows twice.
            Me.DataGrid1.DataSource = Nothing
        Catch err As Exception
            ' The exception detail is dropped; any failure, including one from the database, shows
            ' this same format message.
            MsgBox("导入文件内容格式有错误")
        End Try
    End Sub

    ''' <summary>
    ''' Saves each previewed goods row under the first value returned for its order number. Rows
    ''' whose order number is not found are skipped and listed after the success message, so a
    ''' partly matched file still reports success.
    ''' </summary>
    Private Sub B_LoadGoods_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_LoadGoods.Click
        Try
            If Me.DataGrid1.VisibleRowCount = 0 Then
                MsgBox("请先预览后再导入")
                Exit Sub
            End If
            Dim O_GoodsDB As GoodsDB = New GoodsDB()
            Dim O_OrderDB As OrderDB = New OrderDB()
            ' datable1 is reassigned by the order lookup on every row; only its first row and
            ' column are used.
            Dim dtGoods, datable1 As DataTable
            dtGoods = New DataTable()
            datable1 = New DataTable()
            Dim state, Goods_Code, Order_Code, GoodsNumber, GoodsName, S_Type, Goods_Type, Unit As String
            Dim Volume, Size_Length, Size_Width, Size_Height, Serial, Material, Order_Num, Color, Style, Producing_Area As String
            Dim Input_num As Double
            Dim Store_Num As Double
            Dim Weight As Double
            Dim CreateDate As String
            Dim Creator As String
            ' Holds the same prefix-as-marker idea as the customer check in the order import:
            ' unmatched order numbers are appended with "/".
            Dim url As String = "请检查以下订单编号： "
            dtGoods = DataGrid1.DataSource
            ' An empty cell, or a count or weight that is not a number, would stop the import
            ' partway, so every row is checked before any is saved.
            For Each r As DataRow In dtGoods.Rows
                ' IndexOf over ItemArray finds a DBNull in any of the row's cells, so every cell
                ' must be filled. Columns 5, 7 and 8 must also pass IsNumeric because they go into
                ' Double variables below.
                If Array.IndexOf(r.ItemArray, DBNull.Value) >= 0 OrElse Not (IsNumeric(r(5)) And IsNumeric(r(7)) And IsNumeric(r(8))) Then
                    MsgBox("导入文件内容格式有错误")
                    Exit Sub
                End If
            Next
            For i As Integer = 0 To dtGoods.Rows.Count - 1
                ' The remaining string cells convert implicitly; they cannot be DBNull here
                ' because of the check above.
                Order_Code = dtGoods.Rows(i).Item(0)
                GoodsNumber = dtGoods.Rows(i).Item(1)
                GoodsName = dtGoods.Rows(i).Item(2)
                S_Type = dtGoods.Rows(i).Item(3)
                Goods_Type = dtGoods.Rows(i).Item(4)
                ' Input_num, Store_Num and Weight are Double; the cells were checked as numbers above.
                Input_num = dtGoods.Rows(i).Item(5)
                Unit = dtGoods.Rows(i).Item(6)
                Store_Num = dtGoods.Rows(i).Item(7)
                Weight = dtGoods.Rows(i).Item(8)
                Volume = dtGoods.Rows(i).Item(9)
                Size_Length = dtGoods.Rows(i).Item(10)
                Size_Width = dtGoods.Rows(i).Item(11)
                Size_Height = dtGoods.Rows(i).Item(12)
                Producing_Area = dtGoods.Rows(i).Item(13)
                Order_Num = dtGoods.Rows(i).Item(14)
                Material = dtGoods.Rows(i).Item(15)
                Serial = dtGoods.Rows(i).Item(16)
                Style = dtGoods.Rows(i).Item(17)
                Color = dtGoods.Rows(i).Item(18)
                ' Every imported goods row gets the same fixed state text that the order import
                ' puts in Me.Tag.
                state = "未入库"
                Me.ID = ""
                Creator = PublicInfo.Realname
                CreateDate = Now
                ' Quotes in the order number are doubled so it stays one literal in the filter
                ' passed to Infoview.
                datable1 = O_OrderDB.Infoview("委托号", (" and 订单编号='" & Replace(Order_Code, "'", "''") & "'"), "")
                ' An unmatched row is only recorded for the message; the loop goes on to the next
                ' row without saving it.
                If datable1.Rows.Count = 0 Then
                    url = url & Order_Code & "/"
                Else
                    Goods_Code = datable1.Rows(0).Item(0)
                    O_GoodsDB.save(Me.ID, Goods_Code, Order_Code, state, Producing_Area, GoodsNumber, GoodsName, Serial, Size_Height, Order_Num, Input_num, Unit, Store_Num, Weight, Style, Material, Color, Volume, Size_Length, Size_Width, S_Type, Goods_Type, Creator, CreateDate)
                End If
            Next
            ' Shown even when every row was skipped; the list of unmatched numbers appears after
            ' it.
            MsgBox("导入成功")
            Me.DataGrid1.DataSource = Nothing
            ' This message is shown only when at least one order number did not match.
            If url <> "请检查以下订单编号： " Then MsgBox(url)
        Catch err As Exception
            MsgBox("导入文件内容格式有错误")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the chosen workbook in a new Excel instance only to check that row 1, column 2 reads
    ''' the goods header, and keeps the path only when it does. Excel is quit before each return
    ''' path in this handler.
    ''' </summary>
    Private Sub B_GoodsPathway_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_GoodsPathway.ButtonClick
        If (Me.OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
            Dim strPathName As String = Me.OpenFileDialog1.FileName
            Dim app As Excel.Application
            Dim book As Excel.Workbook
            Dim sheet As Excel.Worksheet
            app = New Excel.ApplicationClass
            Try
                book = app.Workbooks.Open(strPathName)
            Catch err As Exception
                app.Quit()
                MsgBox("选择导入文件不正确")
                Exit Sub
            End Try
            sheet = book.ActiveSheet
            ' The cell value is late-bound; an empty cell compares unequal to the header, so the
            ' file is rejected.
            If sheet.Cells(1, 2).value <> "货物编号" Then
                app.Quit()
                MsgBox("选择导入文件不正确")
                Exit Sub
            Else
                ' The path is kept only in the picker text; the goods preview reads it back from
                ' there.
                Me.B_GoodsPathway.Text = strPathName
                app.Quit()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check as the goods picker, but the header in row 1, column 2 must be the customer-name
    ''' text.
    ''' </summary>
    Private Sub B_OrderPathway_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_OrderPathway.ButtonClick
        If (Me.OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
            Dim strPathName As String = Me.OpenFileDialog1.FileName
            Dim app As Excel.Application
            Dim book As Excel.Workbook
            Dim sheet As Excel.Worksheet
            app = New Excel.ApplicationClass
            Try
                book = app.Workbooks.Open(strPathName)
            Catch err As Exception
                app.Quit()
                MsgBox("选择导入文件不正确")
                Exit Sub
            End Try
            sheet = book.ActiveSheet
            If sheet.Cells(1, 2).value <> "客户名称" Then
                app.Quit()
                MsgBox("选择导入文件不正确")
                Exit Sub
            Else
                Me.B_OrderPathway.Text = strPathName
                app.Quit()
            End If
        End If
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds an 11-column table from the active sheet of the order file; row 1 is the header the
    ''' picker checked, so reading starts at row 2.
    ''' </summary>
    Private Sub b_preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_preview.Click
        Dim app As Excel.Application = Nothing
        Try
            If Me.B_OrderPathway.Text = "" Then
                MsgBox("路径不能为空")
                Exit Sub
            End If
            ' Only the order load is enabled, so rows shown by this preview cannot be saved
            ' through the goods load.
            Me.B_LoadGoods.Enabled = False
            Me.B_LoadOrder.Enabled = True
            Dim dtOrder As New DataTable()
            Dim O_GoodsDB As GoodsDB = New GoodsDB()
            Dim book As Excel.Workbook
            Dim sheet As Excel.Worksheet
            app = New Excel.ApplicationClass
            ' The workbook is opened again from the stored path, which may differ from what the
            ' picker checked if the file changed since.
            book = app.Workbooks.Open(Me.B_OrderPathway.Text)
            sheet = book.ActiveSheet
            Dim dtcol0 As DataColumn = New DataColumn()
            Dim dtcol1 As DataColumn = New DataColumn()
            Dim dtcol2 As DataColumn = New DataColumn()
            Dim dtcol3 As DataColumn = New DataColumn()
            Dim dtcol4 As DataColumn = New DataColumn()
            Dim dtcol5 As DataColumn = New DataColumn()
            Dim dtcol6 As DataColumn = New DataColumn()
            Dim dtcol7 As DataColumn = New DataColumn()
            Dim dtcol8 As DataColumn = New DataColumn()
            Dim dtcol9 As DataColumn = New DataColumn()
            Dim dtcol10 As DataColumn = New DataColumn()
            Dim i As Integer = New Integer()
            i = 0
            dtcol0.ColumnName = "订单编号"
            dtcol1.ColumnName = "客户名称"
            dtcol2.ColumnName = "计费方式"
            dtcol3.ColumnName = "件数"
            dtcol4.ColumnName = "重量"
            dtcol5.ColumnName = "体积"
            dtcol6.ColumnName = "货物价值"
            dtcol7.ColumnName = "预计入库时间"
            dtcol8.ColumnName = "预计出库时间"
            dtcol9.ColumnName = "销售人"
            dtcol10.ColumnName = "备注"
            dtOrder.Columns.Add(dtcol0)
            dtOrder.Columns.Add(dtcol1)
            dtOrder.Columns.Add(dtcol2)
            dtOrder.Columns.Add(dtcol3)
            dtOrder.Columns.Add(dtcol4)
            dtOrder.Columns.Add(dtcol5)
            dtOrder.Columns.Add(dtcol6)
            dtOrder.Columns.Add(dtcol7)
            dtOrder.Columns.Add(dtcol8)
            dtOrder.Columns.Add(dtcol9)
            dtOrder.Columns.Add(dtcol10)
            Dim dr As DataRow
            ' UsedRange.Rows.Count is a row count, matching the last row number only when the used
            ' range starts at row 1. For a range from A1 with a header and 3 data rows the count
            ' is 4, so rows 2, 3 and 4 are read.
            For i = 2 To sheet.UsedRange.Rows.Count
                dr = dtOrder.NewRow()
                With sheet
                    dr(0) = .Cells(i, 1).value
                    dr(1) = .Cells(i, 2).value
                    dr(2) = .Cells(i, 3).value
                    dr(3) = .Cells(i, 4).value
                    dr(4) = .Cells(i, 5).value
                    dr(5) = .Cells(i, 6).value
                    dr(6) = .Cells(i, 7).value
                    dr(7) = .Cells(i, 8).value
                    dr(8) = .Cells(i, 9).value
                    dr(9) = .Cells(i, 10).value
                    dr(10) = .Cells(i, 11).value
                End With
                dtOrder.Rows.Add(dr)
            Next
            ' Binding this table is what both load handlers later read back as
            ' DataGrid1.DataSource.
            Me.DataGrid1.DataSource = dtOrder
            ' T_Count shows the order row count and T_Count1 is reset, so only the active kind of
            ' import shows a count.
            Me.T_Count.Text = CType(Me.DataGrid1.DataSource, DataTable).Rows.Count
            Me.T_Count1.Text = 0
            ' Clearing the goods path means a goods preview after this needs the file picked
            ' again.
            Me.B_GoodsPathway.Text = ""
            app.Quit()
            app = Nothing
            ' The grid still holds this table as its source, and the load handler reads the rows
            ' from there.
            dtOrder.Dispose()
        Catch err As Exception
            ' app is set before the workbook is opened, so any failure after Excel starts still
            ' quits it here.
            If Not app Is Nothing Then app.Quit()
            app = Nothing
            MsgBox("导入文件内容格式有错误")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the order preview, but with 19 columns, and it enables only the goods load and
    ''' clears the order path.
    ''' </summary>
    Private Sub b_preview1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_preview1.Click
        Dim app As Excel.Application = Nothing
        Try
            If Me.B_GoodsPathway.Text = "" Then
                MsgBox("路径不能为空")
                Exit Sub
            End If
            Me.B_LoadOrder.Enabled = False
            Me.B_LoadGoods.Enabled = True
            Dim dtGoods As New DataTable()
            Dim O_GoodsDB As GoodsDB = New GoodsDB()
            Dim book As Excel.Workbook
            Dim sheet As Excel.Worksheet
            app = New Excel.ApplicationClass
            book = app.Workbooks.Open(Me.B_GoodsPathway.Text)
            sheet = book.ActiveSheet
            Dim dtcol1 As DataColumn = New DataColumn()
            Dim dtcol2 As DataColumn = New DataColumn()
            Dim dtcol3 As DataColumn = New DataColumn()
            Dim dtcol4 As DataColumn = New DataColumn()
            Dim dtcol5 As DataColumn = New DataColumn()
            Dim dtcol6 As DataColumn = New DataColumn()
            Dim dtcol7 As DataColumn = New DataColumn()
            Dim dtcol8 As DataColumn = New DataColumn()
            Dim dtcol9 As DataColumn = New DataColumn()
            Dim dtcol10 As DataColumn = New DataColumn()
            Dim dtcol11 As DataColumn = New DataColumn()
            Dim dtcol12 As DataColumn = New DataColumn()
            Dim dtcol13 As DataColumn = New DataColumn()
            Dim dtcol14 As DataColumn = New DataColumn()
            Dim dtcol15 As DataColumn = New DataColumn()
            Dim dtcol16 As DataColumn = New DataColumn()
            Dim dtcol17 As DataColumn = New DataColumn()
            Dim dtcol18 As DataColumn = New DataColumn()
            Dim dtcol19 As DataColumn = New DataColumn()
            Dim i As Integer = New Integer()
            i = 0
            dtcol1.ColumnName = "订单编号"
            dtcol2.ColumnName = "货物编号"
            dtcol3.ColumnName = "货物名称"
            dtcol4.ColumnName = "货物大类"
            dtcol5.ColumnName = "货物小类"
            dtcol6.ColumnName = "件数"
            dtcol7.ColumnName = "单位"
            dtcol8.ColumnName = "重量"
            dtcol9.ColumnName = "体积"
            dtcol10.ColumnName = "长"
            dtcol11.ColumnName = "宽"
            dtcol12.ColumnName = "高"
            dtcol13.ColumnName = "包装方式"
            dtcol14.ColumnName = "型号"
            dtcol15.ColumnName = "颜色"
            dtcol16.ColumnName = "样式"
            dtcol17.ColumnName = "产地"
            dtcol18.ColumnName = "保质期"
            dtcol19.ColumnName = "生产日期"
            dtGoods.Columns.Add(dtcol1)
            dtGoods.Columns.Add(dtcol2)
            dtGoods.Columns.Add(dtcol3)
            dtGoods.Columns.Add(dtcol4)
            dtGoods.Columns.Add(dtcol5)
            dtGoods.Columns.Add(dtcol6)
            dtGoods.Columns.Add(dtcol7)
            dtGoods.Columns.Add(dtcol8)
            dtGoods.Columns.Add(dtcol9)
            dtGoods.Columns.Add(dtcol10)
            dtGoods.Columns.Add(dtcol11)
            dtGoods.Columns.Add(dtcol12)
            ' Columns are added in a different order from their numbering: position 12 gets
            ' dtcol14, positions 12 to 15 hold dtcol14 to dtcol17, and dtcol13 lands at position
            ' 16.
            dtGoods.Columns.Add(dtcol14)
            dtGoods.Columns.Add(dtcol15)
            dtGoods.Columns.Add(dtcol16)
            dtGoods.Columns.Add(dtcol17)
            dtGoods.Columns.Add(dtcol13)
            dtGoods.Columns.Add(dtcol18)
            dtGoods.Columns.Add(dtcol19)
            Dim dr As DataRow
            ' Sheet column c fills table position c-1 whatever header that position carries, so
            ' the header order above only changes the grid captions.
            For i = 2 To sheet.UsedRange.Rows.Count
                dr = dtGoods.NewRow()
                With sheet
                    dr(0) = .Cells(i, 1).value
                    dr(1) = .Cells(i, 2).value
                    dr(2) = .Cells(i, 3).value
                    dr(3) = .Cells(i, 4).value
                    dr(4) = .Cells(i, 5).value
                    dr(5) = .Cells(i, 6).value
                    dr(6) = .Cells(i, 7).value
                    dr(7) = .Cells(i, 8).value
                    dr(8) = .Cells(i, 9).value
                    dr(9) = .Cells(i, 10).value
                    dr(10) = .Cells(i, 11).value
                    dr(11) = .Cells(i, 12).value
                    dr(12) = .Cells(i, 13).value
                    dr(13) = .Cells(i, 14).value
                    dr(14) = .Cells(i, 15).value
                    dr(15) = .Cells(i, 16).value
                    dr(16) = .Cells(i, 17).value
                    dr(17) = .Cells(i, 18).value
                    dr(18) = .Cells(i, 19).value
                End With
                dtGoods.Rows.Add(dr)
            Next
            Me.DataGrid1.DataSource = dtGoods
            ' T_Count1 shows the goods row count and T_Count is reset to 0.
            Me.T_Count1.Text = CType(Me.DataGrid1.DataSource, DataTable).Rows.Count
            Me.T_Count.Text = 0
            Me.B_OrderPathway.Text = ""
            app.Quit()
            app = Nothing
            dtGoods.Dispose()
        Catch err As Exception
            ' As in the order preview, Excel is quit on any error once it has been started.
            If Not app Is Nothing Then app.Quit()
            app = Nothing
            MsgBox("导入文件内容格式有错误")
        End Try
    End Sub

End Class
