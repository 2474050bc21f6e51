' Loads a fixed-width scan file of outbound goods into the grid, lets the user remove rows, and
' then posts each remaining row as an outbound shipment. The path editor supplies the file.
' Preview parses it into a DataTable bound to DG, and delete and upload both work on that same
' table. For each row, upload finds the waiting goods record and lowers the pallet's stock. It
' then computes a storage fee from the owner's rates and the days stored, marks the goods out,
' saves a fee record and refreshes the order's state.
Imports System.IO
Imports StorageCommonA
Imports StorageDataAccessA
Public Class FormOutLoad
    Inherits FormCss

    Friend OrderNo As String
    ''' <summary>
    ''' Upload overwrites this for each row, so afterwards it holds the last processed row's bill
    ''' number.
    ''' </summary>
    Friend BillNo As String

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Binding an empty table means a later delete or upload sees zero visible rows and exits at
    ''' once.
    ''' </summary>
    Private Sub b_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_clear.Click
        StorageCommonA.FormCss.ClearControl(GroupBox1)
        Dim table As New DataTable
        DG.DataSource = table
        Me.T_total.Text = ""
    End Sub

    Private Sub B_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_delete.Click
        Try
            Dim i As Integer
            If DG.VisibleRowCount = 0 Then Exit Sub
            Dim table As New DataTable
            table = CType(DG.DataSource, DataTable)
            If DG.DataSource Is Nothing Then Exit Sub
            Dim a As New ArrayList
            Dim table1 As Data.DataView = table.DefaultView
            For i = 0 To table1.Count - 1
                If DG.IsSelected(i) Then
                    a.Add(table1(i).Row)
                End If
            Next
            ' The selected rows are collected from the default view first, so they match the
            ' grid in any sort order.
            For i = a.Count - 1 To 0 Step -1
                CType(a(i), DataRow).Delete()
            Next
            ' AcceptChanges drops the deleted rows from the table, so the count shown below covers
            ' only the rows kept.
            table.AcceptChanges()
            Me.T_total.Text = CStr(table.Rows.Count)
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub b_preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_preview.Click
        Dim UserName As String
        Dim path As String
        Dim codecolumn As DataColumn
        Dim usernamecolumn, customercolumn As DataColumn
        Dim timecolumn As DataColumn
        Dim table As DataTable
        Dim i As Integer
        Dim linestring As String
        Dim newline As DataRow
        Dim sr As StreamReader = Nothing
        Try
            If Me.B_pathway.Text = "" Then
                MsgBox("路径不能为空")
                Exit Sub
            End If
            path = Me.B_pathway.Text
            sr = New StreamReader(path)
            table = New DataTable
            codecolumn = New DataColumn
            usernamecolumn = New DataColumn
            customercolumn = New DataColumn
            timecolumn = New DataColumn
            i = 0
            codecolumn.ColumnName = "货物编号"
            customercolumn.ColumnName = "托盘号"
            usernamecolumn.ColumnName = "操作人"
            timecolumn.ColumnName = "操作时间"
            table.Columns.Add(codecolumn)
            table.Columns.Add(customercolumn)
            table.Columns.Add(usernamecolumn)
            table.Columns.Add(timecolumn)
            Dim a As New UserDB
            ' Each line must hold at least 60 characters: goods number in 0–19, pallet in 20–29,
            ' operator code in 30–39 and time in 40–59. A shorter line makes Substring throw, and
            ' the catch shows the error without rebinding the grid.
            While sr.Peek > -1
                newline = table.NewRow
                linestring = sr.ReadLine
                newline(0) = (linestring.Substring(0, 20)).Trim
                newline(1) = (linestring.Substring(20, 10)).Trim
                UserName = (linestring.Substring(30, 10)).Trim
                ' The operator code is looked up and replaced by the user's name. If no user
                ' matches, Rows(0) throws and preview stops the same way.
                newline(2) = a.Infoview("Name", " and Code ='" & Replace(UserName, "'", "''") & "'", "").Rows(0)(0)
                newline(3) = (linestring.Substring(40, 20)).Trim
                table.Rows.Add(newline)
            End While
            DG.DataSource = table
            Me.T_total.Text = CStr(table.Rows.Count)
            sr.Close()
        Catch ex As Exception
            MsgBox(Err.Description)
        Finally
            If Not sr Is Nothing Then sr.Close()
        End Try
    End Sub

    Private Sub B_upload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_upload.Click
        Dim j As Integer
        Dim goodsId As String
        Dim pallet_No As String
        Dim ConmanyId As String
        Dim feeWayID As String
        Dim OperatorID As String
        Dim Operate_time As String
        Dim IN_date As Date
        Dim Stockday As Integer
        Dim AccountNo As String
        Dim OutNoString As String
        Dim sql As String
        Dim ratevTk As String
        Dim condiv As Integer
        Dim newout_date As Date
        Dim newoutman As String
        Dim NewOrderNo As String
        Dim InStr As String = " (0"
        Dim gooddt, ratedt, orderdt, feedt, tempdt, containerdt, stockdt As New DataTable
        Dim Ad_db As New AdminCodeDB
        Dim dt As New DataTable
        Dim DtCheck As New DataTable
        Dim fg As New GoodsDB
        Dim ff As New FeeDB
        Dim fo As New OrderDB
        Dim fr As New RateDB
        Dim fc As New CustomerDB
        Dim fs As New StorageDB
        Dim fd As New RateDayDB

        ' A single outbound number is fetched once and shared by every row posted in this upload.
        OutNoString = "C" & Ad_db.GetCode("OutNo")


        If DG.VisibleRowCount = 0 Then Exit Sub
        gooddt = CType(DG.DataSource, DataTable)
        For j = 0 To gooddt.Rows.Count - 1
            goodsId = CStr(gooddt.Rows(j)(0))
            pallet_No = CStr(gooddt.Rows(j)(1))
            newout_date = CDate(gooddt.Rows(j)(3))
            newoutman = CStr(gooddt.Rows(j)(2))
            OperatorID = StorageCommonA.PublicInfo.realname
            Operate_time = CStr(Now())
            ' Only goods that passed the outbound check and are not yet out qualify. The columns
            ' come back as entry time, weight, volume, bill number and order number, in that
            ' order.
            containerdt = fg.Infoview("入库时间,重量,体积,委托号,订单编号", "and 货物编号='" + Replace(goodsId, "'", "''") + "' and 出库检验状态=1 and 出库状态=0", "")

            BillNo = ""
            NewOrderNo = ""
            If containerdt.Rows.Count = 1 Then
                BillNo = CStr(containerdt.Rows(0)(3))
                NewOrderNo = CStr(containerdt.Rows(0)(4))
            End If
            Dim CheckForm As FormDetail
            ' When several records share the goods number, the user picks one. If the dialog is
            ' not answered Yes, BillNo stays empty, every record with a non-empty bill is removed,
            ' and the row ends at the message below.
            If containerdt.Rows.Count > 1 Then
                CheckForm = New FormDetail
                CheckForm.T_GoodsNo.Text = goodsId
                If CheckForm.ShowDialog() = DialogResult.Yes Then
                    NewOrderNo = CheckForm.OrderNo
                    BillNo = CheckForm.BillNo
                End If
                ' Keeps only the chosen record, whose entry date, weight and volume set the fee.
                For Each r As DataRow In containerdt.Select()
                    If CStr(r(3)) <> BillNo Then containerdt.Rows.Remove(r)
                Next
            End If

            tempdt = fo.Infoview("货主名称,计费方式", " and 订单编号 ='" + Replace(NewOrderNo, "'", "''") + "' ", "")


            ' Both the order (for owner and fee method) and the chosen goods record must exist
            ' before anything is written.
            If tempdt.Rows.Count <> 0 And containerdt.Rows.Count <> 0 Then

                Dim OutContainer As DataTable
                Dim newstock As Integer
                OutContainer = fs.Infoview("*", "and 托盘号='" + Replace(pallet_No, "'", "''") + "'", "")
                ConmanyId = CStr(tempdt.Rows(0)(0))
                feeWayID = CStr(tempdt.Rows(0)(1))
                '得到费率信息
                ratedt = fc.Infoview("ratew,ratev,ratet,rateday", "and [CompanyName]='" + Replace(ConmanyId, "'", "''") + "'", "")
                ' A pallet or an owner's rates not on file skip the row as above, before anything
                ' is written.
                If OutContainer.Rows.Count = 0 Or ratedt.Rows.Count = 0 Then
                    MsgBox("请检查扫描文件及待出库货物")
                    Continue For
                End If
                ' Column 4 of the pallet row is treated as its stock count. It is lowered by one
                ' and saved before the fee is computed.
                newstock = CInt(OutContainer.Rows(0)(4))
                newstock = newstock - 1
                fs.update(newstock, pallet_No)

                IN_date = CDate(containerdt.Rows(0)(0))
                ' DateDiff counts day boundaries between entry and scanned out time. For example,
                ' in on the 1st and out on the 4th gives 3.
                Stockday = DateDiff(DateInterval.Day, IN_date, newout_date)
                ' The owner's rate columns ratew, ratev, ratet and rateday pair with the
                ' by-weight, by-volume, by-location and by-days methods.
                If feeWayID = "按重量" Then
                    ratevTk = CStr(Stockday * ratedt.Rows(0)(0) * containerdt.Rows(0)(1) * 1)

                End If
                If feeWayID = "按体积" Then
                    ratevTk = CStr(Stockday * ratedt.Rows(0)(1) * containerdt.Rows(0)(2) * 1)

                End If
                If feeWayID = "按库位" Then
                    ratevTk = CStr(Stockday * ratedt.Rows(0)(2))

                End If
                If feeWayID = "按天数" Then
                    ' The owner's rateday value selects which tier set applies, and the tiers come
                    ' back in start-day order.
                    stockdt = fd.Infoview("*", CStr(" 编号='" & ratedt.Rows(0)(3) & "'"), " Order by 起始天数")
                    Dim tcount As Integer
                    condiv = 0
                    For tcount = 0 To stockdt.Rows.Count - 1
                        ratevTk = CStr(0)
                        ' Tiers are sorted by start day. A tier matches when Stockday lies after
                        ' its start and up to and including its end.
                        If (stockdt.Rows(tcount)(2) < Stockday) And (stockdt.Rows(tcount)(3) >= Stockday) Then
                            condiv = tcount
                            Exit For
                        End If
                    Next
                    ' Every tier before the matched one is charged in full, as (end − start) ×
                    ' rate. The running total is kept as a string and converted back for each
                    ' addition.
                    If condiv > 0 Then
                        Dim tcount1 As Integer
                        For tcount1 = 0 To condiv - 1
                            ratevTk = CStr(ratevTk + (stockdt.Rows(tcount1)(3) - stockdt.Rows(tcount1)(2)) * stockdt.Rows(tcount1)(4))
                        Next
                    End If
                    ' The matched tier adds only the days past its start. With tiers 0–10 at 2 and
                    ' 10–30 at 1, and 15 days stored: condiv is 1, the first tier gives 10 × 2 =
                    ' 20, and this line adds (15 − 10) × 1 = 5, for 25. If no tier matches, condiv
                    ' stays 0 and the first tier's rate is used.
                    ratevTk = CStr(ratevTk + (Stockday - stockdt.Rows(condiv)(2)) * stockdt.Rows(condiv)(4))
                End If


                ' The goods row is matched on bill, order and goods number together, so only the
                ' chosen record is marked out with the shared outbound number.
                sql = "update [goods] set [GoodsState]='已出库',[OutFlag]=1, [OutDate]='" + CStr(newout_date) + " ',[OutPerson]='" + Replace(newoutman, "'", "''") + "' ,[OutNo]='" + OutNoString + "',[OutDifFlag]=0  where [BillNo] ='" + Replace(BillNo, "'", "''") + "'and [OrderNo] ='" + Replace(NewOrderNo, "'", "''") + "' and [GoodsNo] ='" + Replace(goodsId, "'", "''") + "'  "
                fg.load(sql)

                ''************************付款记录  *********************
                AccountNo = "Z" & Ad_db.GetCode("AccountNo")
                ' The storage fee is recorded against the bill and the owner, with a new number
                ' prefixed "Z" and a second amount of 0.
                ff.save("", AccountNo, BillNo, "库存费", ConmanyId, ratevTk, CStr(0), "", OperatorID, Operate_time)

                dt = fo.GoodsInfoview("*", "and 订单编号 ='" + Replace(NewOrderNo, "'", "''") + "'", "")
                DtCheck = fo.GoodsInfoview("*", "and  订单编号='" + Replace(NewOrderNo, "'", "''") + "' and 出库状态=1", "")


                ' The order is only partly out while it still has goods whose out state is not 1.
                ' Once every goods row is out, the order is marked fully out. Me.Tag just carries
                ' the state text into the update.
                If dt.Rows.Count > DtCheck.Rows.Count Then
                    Me.Tag = "部分已出库"
                    fo.updateState(CStr(Me.Tag), NewOrderNo)
                Else
                    Me.Tag = "已全部出库"
                    fo.updateState(CStr(Me.Tag), NewOrderNo)
                End If
            Else
                MsgBox("请检查扫描文件及待出库货物")
            End If
        Next
        ' This completion message appears after the loop even when some rows were skipped with a
        ' warning.
        MsgBox("下架出库操作完成")

    End Sub

    ''' <summary>
    ''' Choosing a file only fills the path editor; nothing is read until preview is pressed.
    ''' </summary>
    Private Sub B_pathway_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_pathway.ButtonClick
        Dim path As String
        If Me.OpenFileDialog1.ShowDialog = DialogResult.OK Then
            path = Me.OpenFileDialog1.FileName
            Me.B_pathway.Text = path
        End If
    End Sub

End Class
