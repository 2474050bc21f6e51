' Loads a fixed-width scan file into a grid for review, lets the user drop selected rows, and then
' books the remaining rows into stock. Preview parses each line into goods number, pallet number,
' operator and time, resolving the operator code to a name. Upload first checks every row against
' goods that passed inspection and are not yet in stock, then updates each goods record and
' recomputes its order's state. The DataTable bound to the grid is the state shared by preview,
' delete and upload, so preview must run before the other two have rows to act on.
Imports StorageDataAccessA
Imports StorageCommonA

Public Class FormIn
    Inherits StorageCommonA.FormCss

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

#End Region

    Private Sub b_preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_preview.Click
        Dim tr As System.IO.StreamReader = Nothing
        Try
            If B_pathway.Text = "" Then MsgBox("路径不能为空") : Exit Sub
            tr = New System.IO.StreamReader(B_pathway.Text)
            Dim dt As New DataTable
            Dim dtcolumn, dtcolumn1, dtcolumn2 As DataColumn
            Dim colOperator As DataColumn
            Dim name As String
            Dim colOperatedate As DataColumn
            Dim row As DataRow
            Dim x As Integer
            Dim a As String
            x = 0
            dtcolumn = New DataColumn()
            dtcolumn1 = New DataColumn()
            dtcolumn2 = New DataColumn()
            colOperator = New DataColumn()
            colOperatedate = New DataColumn
            dtcolumn1.ColumnName = "货物编号"
            dtcolumn2.ColumnName = "托盘号"
            colOperator.ColumnName = "操作人"
            colOperatedate.ColumnName = "操作时间"
            dt.Columns.Add(dtcolumn1)
            dt.Columns.Add(dtcolumn2)
            dt.Columns.Add(colOperator)
            dt.Columns.Add(colOperatedate)
            Dim us As New UserDB
            ' Peek returns -1 at end of stream, so every line up to the end of the file is read,
            ' and an empty file yields an empty table.
            Do While tr.Peek > -1
                row = dt.NewRow
                a = tr.ReadLine
                ' Fixed-width layout: characters 0-19 hold the goods number, 20-29 the pallet,
                ' 30-39 the operator code and 40-59 the time. A line shorter than 60 characters
                ' makes Substring throw, and the grid is then left unchanged.
                row.Item(0) = a.Substring(0, 20).Trim
                row.Item(1) = a.Substring(20, 10).Trim
                name = (a.Substring(30, 10).Trim)
                ' The operator code is looked up through UserDB and the first match's name is
                ' stored. An unknown code leaves no rows, so Rows(0) throws and the whole preview
                ' stops.
                row.Item(2) = (us.Infoview("Name", " and Code ='" + Replace(name, "'", "''") + "'", "").Rows(0).Item(0))
                row.Item(3) = a.Substring(40, 20).Trim
                dt.Rows.Add(row)
            Loop
            DG.DataSource = dt
            ' The total shows the number of parsed lines, one row per line.
            T_total.Text = (dt.Rows.Count)
            tr.Close()
            dt.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        Finally
            ' Closes the reader when parsing fails partway through.
            If Not tr Is Nothing Then tr.Close()
        End Try
    End Sub


    Private Sub B_pathway_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_pathway.ButtonClick
        ' The chosen file path only fills the box, and nothing is read until preview runs.
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            Dim a As String
            a = OpenFileDialog1.FileName
            B_pathway.Text = a
        End If
    End Sub

    Private Sub B_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_delete.Click
        Try
            Dim i As Integer
            If DG.VisibleRowCount = 0 Then
                Exit Sub
            End If
            Dim dt As New DataTable
            ' This is the same table object the grid is bound to, so rows removed from it
            ' disappear from the grid.
            dt = DG.DataSource

            If DG.DataSource Is Nothing Then
                Exit Sub
            End If
            Dim SelectIDS As ArrayList
            SelectIDS = New ArrayList
            Dim dv As DataView
            dv = dt.DefaultView

            ' Grid row i is matched to row i of the default view, which follows the grid's
            ' sort and filter.
            For i = 0 To dv.Count - 1
                If DG.IsSelected(i) = True Then
                    SelectIDS.Add(dv(i).Row)
                End If
            Next

            ' Rows are only marked deleted here, and AcceptChanges removes them all.
            For i = SelectIDS.Count - 1 To 0 Step -1
                CType(SelectIDS(i), DataRow).Delete()
            Next i
            dt.AcceptChanges()
            ' Counted after AcceptChanges, so the removed rows are no longer included.
            T_total.Text = (dt.Rows.Count)
            dt.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub b_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_clear.Click
        ClearControl(GroupBox1)
        Dim dt As New DataTable
        ' Binding a new empty table clears the grid rows.
        DG.DataSource = dt
        T_total.Text = ""
        dt.Dispose()
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub B_upload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_upload.Click
        Try
            Dim re As String = " (0"
            Dim BillNo As String
            Dim InNo As String
            Dim dt, dt1, dt2, dt3, dt5, dt6 As New DataTable
            Dim GoodsNo As String
            Dim Indate As String
            Dim InPerson As String
            Dim i As Integer
            Dim OrderNo As String
            Dim g As String
            Dim GroupNo As String


            Dim gd As New GoodsDB
            Dim od As New OrderDB
            Dim ad As New AdminCodeDB
            ' One inbound number, prefixed with "I", is shared by every row booked in this upload.
            InNo = "I" + ad.GetCode("InNo")
            If DG.VisibleRowCount = 0 Then
                Exit Sub
            End If
            dt = DG.DataSource
            ' Every row must match before any is booked, so a row that does not stops the whole
            ' batch and is named.
            For i = 0 To dt.Rows.Count - 1
                ' The query is parameterized. It requires goods that are not deleted, have passed
                ' inbound inspection (1) and are not yet in stock (0).
                If New DBOP.DBOPA().search("select id from ViewGoods where Isdel = 0 and 货物编号 = ? and 入库检验状态=1 and 入库状态=0", dt.Rows(i).Item(0)).Tables(0).Rows.Count = 0 Then
                    MsgBox("请检查扫描物品：" & dt.Rows(i).Item(0))
                    Exit Sub
                End If
            Next
            For i = 0 To dt.Rows.Count - 1
                GoodsNo = dt.Rows(i).Item(0)
                GroupNo = dt.Rows(i).Item(1)
                Indate = dt.Rows(i).Item(3)
                InPerson = dt.Rows(i).Item(2)
                ' Only goods that passed inspection and are not yet in stock match, as checked above.
                dt2 = gd.Infoview("委托号,订单编号", "and 货物编号='" + Replace(GoodsNo, "'", "''") + "' and 入库检验状态=1 and 入库状态=0", "")
                ' The first matching row gives the bill and order numbers. Together with the goods
                ' number, these select the record to update.
                BillNo = dt2.Rows(0).Item(0)
                OrderNo = dt2.Rows(0).Item(1)
                g = "update [goods] set [GoodsState]='已入库',[InFlag]=1,[InDate]='" + Replace(Indate, "'", "''") + " ',[InPerson]='" + Replace(InPerson, "'", "''") + "' ,[InNo]='" + Replace(InNo, "'", "''") + "',[InDifFlag]=0 " + " where [BillNo] ='" + Replace(BillNo, "'", "''") + "' and [OrderNo] ='" + Replace(OrderNo, "'", "''") + "' and [GoodsNo] ='" + Replace(GoodsNo, "'", "''") + "' " + " "
                gd.load(g)
                dt5 = od.GoodsInfoview("*", "and 订单编号= '" & Replace(OrderNo, "'", "''") & "'", "")
                dt6 = od.GoodsInfoview("*", "and 订单编号= '" & Replace(OrderNo, "'", "''") & "' and 入库状态= 1", "")
                ' Compares the order's goods with its goods already in stock, rechecked after each
                ' row. Example: an order of 5 goods with 3 in stock gives 5 > 3, "部分已入库". Once all
                ' 5 are in, 5 = 5 gives "已全部入库".
                If dt5.Rows.Count > dt6.Rows.Count Then
                    Me.Tag = "部分已入库"
                    od.updateState(Me.Tag, OrderNo)
                Else
                    Me.Tag = "已全部入库"
                    od.updateState(Me.Tag, OrderNo)
                End If
            Next
            MsgBox("入库上架成功")
            dt.Dispose()
            dt1.Dispose()
            dt3.Dispose()
            dt5.Dispose()
            dt6.Dispose()
        Catch ex As Exception
            ' Any failure in either loop shows the same message. Rows booked before the failure
            ' are not undone here.
            MsgBox("请检查扫描物品")
        End Try
    End Sub

End Class
