' Per-grid formatting classes for the screens of a warehouse program. Each class derives from
' DataGridFormat and passes one DataGrid to the base constructor. A class may override two hooks.
' FormatGridCells handles a cell-format event and picks a text brush from a value in the row.
' tshander receives a DataGridTableStyle, sets column widths by position and hands the same style
' back. Because positions are fixed integers, each grid's query must keep its column order. Every
' class hides column 0 with width 0, and errors in either hook appear in a message box instead of
' being raised.
Option Strict Off 
Option Explicit On 
Imports System.Drawing
Imports MyControl
''' <summary>
''' Colours rows by their stock-in or stock-out progress in column 1 and sizes a layout that needs
''' at least 16 columns.
''' </summary>
Public Class FormInCheckDG
    Inherits DataGridFormat
    ''' <summary>
    ''' Passes the grid straight to the base constructor and keeps no state of its own.
    ''' </summary>
    Public Sub New(ByVal dg As System.Windows.Forms.DataGrid)
        MyBase.New(dg)
    End Sub
    ''' <summary>
    ''' Sets e.ForeBrush from column 1 of row e.Row; a status not in the list leaves the brush as it
    ''' arrived.
    ''' </summary>
    Public Overrides Sub FormatGridCells(ByVal sender As Object, ByVal e As MyControl.DataGridFormatCellEventArgs)
        Try
            Dim ColIndex As Object
            Dim tmp As String = ""
            ' The body never reads ColIndex, so every pass makes the same choice and the result
            ' equals a single pass; with zero visible columns the loop runs 0 to -1 and sets
            ' nothing.
            For ColIndex = 0 To grid.VisibleColumnCount - 1
                ' A selected row leaves the Try at once, so selected rows keep whatever brush e
                ' carried in.
                If grid.IsSelected(e.Row) Then
                    Exit Try
                Else
                    ' Trim drops surrounding spaces, so a status stored with trailing blanks still
                    ' matches; with Option Strict Off the cell's Object value becomes a String
                    ' implicitly.
                    tmp = Trim(grid.Item(e.Row, 1))
                    If tmp = "部分已入库" Then
                        e.ForeBrush = Brushes.Olive
                    ElseIf tmp = "已全部入库" Then
                        e.ForeBrush = Brushes.Red
                    ElseIf tmp = "部分已出库" Then
                        e.ForeBrush = Brushes.DarkGoldenrod
                    ElseIf tmp = "已全部出库" Then
                        e.ForeBrush = Brushes.Crimson
                    End If
                End If
            Next

        Catch ex As Exception
            ' Inside a Catch, Err.Description holds the caught exception's message; the error is
            ' shown and swallowed, so painting continues with the brush already set.
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Declared without As, so it returns Object; the caller gets back the style it passed in,
    ''' changed in place, and positions 1 and above 15 keep their current width.
    ''' </summary>
    Public Overrides Function tshander(ByVal ts As System.Windows.Forms.DataGridTableStyle)
        Try
            ' Width 0 hides the column while leaving it in the style, so its value can still be
            ' read by index.
            ts.GridColumnStyles(0).Width = 0
            ts.GridColumnStyles(2).Width = 70       '入库或出库编号
            ts.GridColumnStyles(3).Width = 70      '检查编号
            ts.GridColumnStyles(4).Width = 60    '出库类型
            ts.GridColumnStyles(5).Width = 60       '出库单号
            ts.GridColumnStyles(6).Width = 50         '公司简称
            ts.GridColumnStyles(7).Width = 40         '送货单位
            ts.GridColumnStyles(8).Width = 40         '库房名称
            ts.GridColumnStyles(9).Width = 40         '发货类型
            ts.GridColumnStyles(10).Width = 60         '业务经理
            ts.GridColumnStyles(11).Width = 60         '业务名称
            ts.GridColumnStyles(12).Width = 120        '客户名称
            ts.GridColumnStyles(13).Width = 120         '发货地
            ts.GridColumnStyles(14).Width = 120         '收获地
            ts.GridColumnStyles(15).Width = 120         '出库单号
            Return ts
        Catch ex As Exception
            ' If an index is past the end of GridColumnStyles the indexer throws; widths already
            ' set stay, the message is shown, and the function falls through to return Nothing.
            MsgBox(Err.Description)
        End Try
    End Function
End Class

''' <summary>
''' Colours goods rows by their stage through inspection, dispatch, stock-take and shipping, and
''' sizes a wide layout reaching column 65.
''' </summary>
Public Class FormGoodsInfoDG
    Inherits DataGridFormat
    Public Sub New(ByVal dg As System.Windows.Forms.DataGrid)
        MyBase.New(dg)
    End Sub
    ''' <summary>
    ''' Works as in FormInCheckDG: selected rows are skipped, and column 1 is trimmed and matched
    ''' against the status list below.
    ''' </summary>
    Public Overrides Sub FormatGridCells(ByVal sender As Object, ByVal e As MyControl.DataGridFormatCellEventArgs)
        Try
            Dim ColIndex As Object
            Dim tmp As String = ""
            For ColIndex = 0 To grid.VisibleColumnCount - 1
                If grid.IsSelected(e.Row) Then
                    Exit Try
                Else
                    tmp = Trim(grid.Item(e.Row, 1))
                    ' Inbound and outbound stages get separate colours, but both failed-inspection
                    ' states share DimGray, so those two cannot be told apart by colour alone.
                    If tmp = "已入库检验" Then
                        e.ForeBrush = Brushes.Lime
                    ElseIf tmp = "入库检验未通过" Then
                        e.ForeBrush = Brushes.DimGray
                    ElseIf tmp = "已入库调度" Then
                        e.ForeBrush = Brushes.Aqua
                    ElseIf tmp = "已入库" Then
                        e.ForeBrush = Brushes.Olive
                    ElseIf tmp = "已盘点" Then
                        e.ForeBrush = Brushes.DarkGreen
                    ElseIf tmp = "出库检验未通过" Then
                        e.ForeBrush = Brushes.DimGray
                    ElseIf tmp = "已出库检验" Then
                        e.ForeBrush = Brushes.Orange
                    ElseIf tmp = "已出库调度" Then
                        e.ForeBrush = Brushes.DarkSalmon
                    ElseIf tmp = "已出库" Then
                        e.ForeBrush = Brushes.DarkGoldenrod
                    End If
                End If
            Next

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Only the listed positions change; gaps such as 1, 17 to 19 and 40 to 42 keep their current
    ''' width.
    ''' </summary>
    Public Overrides Function tshander(ByVal ts As System.Windows.Forms.DataGridTableStyle)
        Try
            ts.GridColumnStyles(0).Width = 0
            ts.GridColumnStyles(2).Width = 60       '入库或出库编号
            ts.GridColumnStyles(3).Width = 60      '合同编号
            ts.GridColumnStyles(4).Width = 60    '批号
            ts.GridColumnStyles(5).Width = 60       '物资编号
            ts.GridColumnStyles(6).Width = 60         '货号
            ts.GridColumnStyles(7).Width = 60         '物资名称
            ts.GridColumnStyles(8).Width = 60         '送货单位
            ts.GridColumnStyles(9).Width = 60         '规格型号
            ts.GridColumnStyles(10).Width = 60         '单位
            ts.GridColumnStyles(11).Width = 60         '重量
            ts.GridColumnStyles(12).Width = 40         '数量
            ts.GridColumnStyles(13).Width = 40        '扣重率
            ts.GridColumnStyles(14).Width = 40         '扣量率
            ts.GridColumnStyles(15).Width = 40         '检查数量
            ts.GridColumnStyles(16).Width = 60         '生产编号
            ts.GridColumnStyles(20).Width = 60         '检查编号
            ts.GridColumnStyles(21).Width = 60         '检查结果
            ts.GridColumnStyles(22).Width = 40         '品级
            ts.GridColumnStyles(23).Width = 40        '自重
            ts.GridColumnStyles(24).Width = 40         '长度
            ts.GridColumnStyles(25).Width = 60         '减少重量
            ts.GridColumnStyles(26).Width = 120        '检查内容
            ts.GridColumnStyles(27).Width = 60         '长度单位
            ts.GridColumnStyles(28).Width = 120         '备注
            ts.GridColumnStyles(30).Width = 120         '用途
            ts.GridColumnStyles(32).Width = 60         '仓管员
            ts.GridColumnStyles(34).Width = 120         '检验说明
            ts.GridColumnStyles(35).Width = 80         '出库该单
            ts.GridColumnStyles(39).Width = 120        '出库单号
            ts.GridColumnStyles(43).Width = 120        '调度单号
            ts.GridColumnStyles(44).Width = 60         '调度件数
            ts.GridColumnStyles(45).Width = 60        '为出数量
            ts.GridColumnStyles(48).Width = 120         '入库单
            ts.GridColumnStyles(52).Width = 120        '盘点单
            ts.GridColumnStyles(53).Width = 60         '出库耗损
            ts.GridColumnStyles(54).Width = 60        '还库耗损
            ts.GridColumnStyles(56).Width = 120         '退库单号
            ts.GridColumnStyles(57).Width = 60        '盘点数量
            ts.GridColumnStyles(60).Width = 60         '数量差异
            ts.GridColumnStyles(61).Width = 120         '盘点说明
            ts.GridColumnStyles(62).Width = 60         '出库数量
            ts.GridColumnStyles(63).Width = 60        '未出数量
            ' Column 65 is hidden the same way as column 0, so the style needs at least 66 columns
            ' or the indexer throws partway through.
            ts.GridColumnStyles(65).Width = 0         '未出数量
            Return ts
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Function
End Class
''' <summary>
''' Uses the same status colouring as FormGoodsInfoDG but sizes only column 0 and columns 2 to 11,
''' so it needs just 12 columns.
''' </summary>
Public Class FormGoodsDG
    Inherits DataGridFormat
    Public Sub New(ByVal dg As System.Windows.Forms.DataGrid)
        MyBase.New(dg)
    End Sub
    Public Overrides Sub FormatGridCells(ByVal sender As Object, ByVal e As MyControl.DataGridFormatCellEventArgs)
        Try
            Dim ColIndex As Object
            Dim tmp As String = ""
            For ColIndex = 0 To grid.VisibleColumnCount - 1
                If grid.IsSelected(e.Row) Then
                    Exit Try
                Else
                    tmp = Trim(grid.Item(e.Row, 1))
                    ' This table of status strings and brushes repeats the one in FormGoodsInfoDG,
                    ' and the two grids only agree while both lists are kept identical.
                    If tmp = "已入库检验" Then
                        e.ForeBrush = Brushes.Lime
                    ElseIf tmp = "入库检验未通过" Then
                        e.ForeBrush = Brushes.DimGray
                    ElseIf tmp = "已入库调度" Then
                        e.ForeBrush = Brushes.Aqua
                    ElseIf tmp = "已入库" Then
                        e.ForeBrush = Brushes.Olive
                    ElseIf tmp = "已盘点" Then
                        e.ForeBrush = Brushes.DarkGreen
                    ElseIf tmp = "出库检验未通过" Then
                        e.ForeBrush = Brushes.DimGray
                    ElseIf tmp = "已出库检验" Then
                        e.ForeBrush = Brushes.Orange
                    ElseIf tmp = "已出库调度" Then
                        e.ForeBrush = Brushes.DarkSalmon
                    ElseIf tmp = "已出库" Then
                        e.ForeBrush = Brushes.DarkGoldenrod
                    End If
                End If
            Next

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Columns past 11 keep their width; a style with fewer than 12 columns throws at the first
    ''' missing index and returns Nothing.
    ''' </summary>
    Public Overrides Function tshander(ByVal ts As System.Windows.Forms.DataGridTableStyle)
        Try
            ts.GridColumnStyles(0).Width = 0
            ts.GridColumnStyles(2).Width = 60       '入库或出库编号
            ts.GridColumnStyles(3).Width = 60      '合同编号
            ts.GridColumnStyles(4).Width = 60    '批号
            ts.GridColumnStyles(5).Width = 60       '物资编号
            ts.GridColumnStyles(6).Width = 50         '货号
            ts.GridColumnStyles(7).Width = 60         '物资名称
            ts.GridColumnStyles(8).Width = 60         '送货单位
            ts.GridColumnStyles(9).Width = 60         '规格型号
            ts.GridColumnStyles(10).Width = 60         '单位
            ts.GridColumnStyles(11).Width = 60         '重量
            Return ts
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Function
End Class

''' <summary>
''' Colours fee rows by review state in column 1 and sizes a layout up to column 30. Unlike the
''' other status grids, it also gives column 1 a width.
''' </summary>
Public Class FormFeeDG
    Inherits DataGridFormat
    Public Sub New(ByVal dg As System.Windows.Forms.DataGrid)
        MyBase.New(dg)
    End Sub
    Public Overrides Sub FormatGridCells(ByVal sender As Object, ByVal e As MyControl.DataGridFormatCellEventArgs)
        Try
            Dim ColIndex As Object
            Dim tmp As String = ""
            For ColIndex = 0 To grid.VisibleColumnCount - 1
                If grid.IsSelected(e.Row) Then
                    Exit Try
                Else
                    tmp = Trim(grid.Item(e.Row, 1))
                    ' Both return states, 审核退回 and 已退回, share DimGray; any other text, including
                    ' an empty cell, keeps the incoming brush.
                    If tmp = "已审核" Then
                        e.ForeBrush = Brushes.Olive
                    ElseIf tmp = "审核退回" Then
                        e.ForeBrush = Brushes.DimGray
                    ElseIf tmp = "已对帐" Then
                        e.ForeBrush = Brushes.DarkGreen
                    ElseIf tmp = "已签字" Then
                        e.ForeBrush = Brushes.DarkGoldenrod
                    ElseIf tmp = "已退回" Then
                        e.ForeBrush = Brushes.DimGray
                    ElseIf tmp = "已销帐" Then
                        e.ForeBrush = Brushes.Crimson
                    End If
                End If
            Next

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Column 1, the state read by FormatGridCells, is shown at width 60; gaps such as 2, 3, 8, 15,
    ''' 16 and 29 keep their width.
    ''' </summary>
    Public Overrides Function tshander(ByVal ts As System.Windows.Forms.DataGridTableStyle)
        Try
            ts.GridColumnStyles(0).Width = 0
            ts.GridColumnStyles(1).Width = 60       '审核状态
            ts.GridColumnStyles(4).Width = 80      '出库编号
            ts.GridColumnStyles(5).Width = 100    '出库单号
            ts.GridColumnStyles(6).Width = 60       '公司名称
            ts.GridColumnStyles(7).Width = 60         '客户简称
            ts.GridColumnStyles(9).Width = 60         '库房名称
            ts.GridColumnStyles(10).Width = 120         '客户名称
            ts.GridColumnStyles(11).Width = 60         '业务经理
            ts.GridColumnStyles(12).Width = 120         '业务名称
            ts.GridColumnStyles(13).Width = 60         '发货地
            ts.GridColumnStyles(14).Width = 60         '目的地
            ts.GridColumnStyles(17).Width = 120         '物资摘要
            ts.GridColumnStyles(18).Width = 60         '数量
            ts.GridColumnStyles(19).Width = 60         '重量
            ts.GridColumnStyles(20).Width = 120         '时间
            ts.GridColumnStyles(22).Width = 60         '单位
            ts.GridColumnStyles(24).Width = 60         '收货点
            ts.GridColumnStyles(25).Width = 120         '备注
            ts.GridColumnStyles(26).Width = 60         '发放单号
            ts.GridColumnStyles(27).Width = 60         '发放单位
            ts.GridColumnStyles(28).Width = 120         '发放日期
            ' Column 30 is hidden like column 0, so the style needs at least 31 columns.
            ts.GridColumnStyles(30).Width = 0         '明细号
            Return ts
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Function


End Class


''' <summary>
''' Overrides only tshander, so cell colouring is whatever DataGridFormat itself does, and the only
''' layout change hides column 0.
''' </summary>
Public Class FormDG
    Inherits DataGridFormat

    Public Sub New(ByVal dg As System.Windows.Forms.DataGrid)
        MyBase.New(dg)
    End Sub
    ''' <summary>
    ''' Any style with at least one column works; an empty style makes index 0 throw, and the
    ''' function returns Nothing.
    ''' </summary>
    Public Overrides Function tshander(ByVal ts As System.Windows.Forms.DataGridTableStyle)
        Try
            ts.GridColumnStyles(0).Width = 0
            Return ts
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Function

End Class
''' <summary>
''' Colours plan rows by the sign of the number in column 6 instead of a status string, and sizes
''' columns 0 to 7.
''' </summary>
Public Class FormCheckPlanDG
    Inherits DataGridFormat
    Public Sub New(ByVal dg As System.Windows.Forms.DataGrid)
        MyBase.New(dg)
    End Sub
    ''' <summary>
    ''' Like the other FormatGridCells overrides, this returns at once for a selected row.
    ''' </summary>
    Public Overrides Sub FormatGridCells(ByVal sender As Object, ByVal e As MyControl.DataGridFormatCellEventArgs)
        Try
            Dim ColIndex As Object
            Dim tmp As String = ""
            For ColIndex = 0 To grid.VisibleColumnCount - 1
                If grid.IsSelected(e.Row) Then
                    Exit Try
                Else
                    ' Column 6 here, not column 1. Val reads the leading number and stops at the
                    ' first character it cannot use: '-2.5' gives -2.5 (red), '7 boxes' gives 7
                    ' (olive), and 'abc' gives 0.
                    tmp = Trim(grid.Item(e.Row, 6))
                    ' The text is read as a number. A negative value turns red and a positive
                    ' value turns olive. Zero in any written form, or an empty cell, keeps the
                    ' default colour.
                    If Val(tmp) < 0 Then
                        e.ForeBrush = Brushes.Red
                    ElseIf Val(tmp) > 0 Then
                        e.ForeBrush = Brushes.Olive
                    End If
                End If
            Next

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Positions 0 to 7 are all set with no gaps; column 6, which FormatGridCells tests, gets width
    ''' 60.
    ''' </summary>
    Public Overrides Function tshander(ByVal ts As System.Windows.Forms.DataGridTableStyle)
        Try
            ts.GridColumnStyles(0).Width = 0
            ts.GridColumnStyles(1).Width = 60       '申请编号
            ts.GridColumnStyles(2).Width = 60       '检查编号
            ts.GridColumnStyles(3).Width = 40         '检查类型
            ts.GridColumnStyles(4).Width = 60         '保管员
            ts.GridColumnStyles(5).Width = 60         '公司简称
            ts.GridColumnStyles(6).Width = 60         '库房编号
            ts.GridColumnStyles(7).Width = 120         '预计执行时间
            Return ts
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Function


End Class
''' <summary>
''' Sizes columns 0 to 4 of inspection records with column 0 hidden, and leaves cell colouring to
''' DataGridFormat.
''' </summary>
Public Class FormCheckInfoDG
    Inherits DataGridFormat
    Public Sub New(ByVal dg As System.Windows.Forms.DataGrid)
        MyBase.New(dg)
    End Sub
    ''' <summary>
    ''' Needs at least five columns; positions 5 and above keep their width.
    ''' </summary>
    Public Overrides Function tshander(ByVal ts As System.Windows.Forms.DataGridTableStyle)
        Try
            ts.GridColumnStyles(0).Width = 0
            ts.GridColumnStyles(1).Width = 60       '入库类型
            ts.GridColumnStyles(2).Width = 60       '入库单号
            ts.GridColumnStyles(3).Width = 80         '检查编号
            ts.GridColumnStyles(4).Width = 120         '检查时间
            Return ts
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Function

End Class
