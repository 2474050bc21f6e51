' Builds an SQL condition fragment from the goods search boxes, passes it to a FormInCheck
' instance's searchgoods, then closes itself. Each filled text box adds one " and ..." clause:
' text fields become prefix LIKE matches with single quotes doubled, and numeric fields become
' exact equality tests after CDbl. The category editor opens a StorageCommonA.Base picker dialog.
' The clear and exit buttons reset or close the form. Any exception in a handler is shown in a
' message box and leaves the form open.
Option Strict Off
Option Explicit On
Imports DevExpress.XtraEditors
Public Class FormInCheckGoodsSearch

	Public Sub New()
		MyBase.New()

		'该调用是 Windows 窗体设计器所必需的。
		InitializeComponent()

	End Sub

    ''' <summary>
    ''' Receives the finished condition. It starts as a fresh form, and because it is Friend, code
    ''' in the same assembly can replace it before a search runs.
    ''' </summary>
    Friend FormInCheck As New FormInCheck

    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click

        ''查询货物
        Dim strwhere As String
        Try
            ' Each clause begins with "and", so the finished string is meant to follow an existing
            ' condition rather than stand alone.
            strwhere = ""

            If T_Accountno.Text <> "" Then
                ' Quotes are doubled so the input stays inside the literal. For example, A'1
                ' becomes 订单编号 LIKE 'A''1%', which matches values starting with A'1.
                strwhere = strwhere & " and 订单编号 LIKE '" & Replace(T_Accountno.Text, "'", "''") & "%'"
            End If

            If T_GoodsName.Text <> "" Then
                strwhere = strwhere & " and 货物名称 LIKE '" & Replace(Me.T_GoodsName.Text, "'", "''") & "%'"
            End If

            If T_GoodsNo.Text <> "" Then
                strwhere = strwhere & " and 货物编号 LIKE '" & Replace(Me.T_GoodsNo.Text, "'", "''") & "%'"
            End If

            If T_Packaging.Text <> "" Then
                strwhere = strwhere & " and 包装方式 LIKE '" & Replace(Me.T_Packaging.Text, "'", "''") & "%'"
            End If
            If T_Type.Text <> "" Then
                strwhere = strwhere & " and 型号 LIKE '" & Replace(Me.T_Type.Text, "'", "''") & "%'"
            End If

            If T_Color.Text <> "" Then
                strwhere = strwhere & " and 颜色 LIKE '" & Replace(Me.T_Color.Text, "'", "''") & "%'"
            End If
            If T_Amount.Text <> "" Then
                ' CDbl throws on text that is not a number. That jumps to the Catch, which shows
                ' the error and keeps the form open without running the search.
                strwhere = strwhere & " and 件数 = " & CDbl(Me.T_Amount.Text) & ""
            End If

            If T_Weight.Text <> "" Then
                strwhere = strwhere & " and 重量 = " & CDbl(Me.T_Weight.Text) & ""
            End If

            If T_Vol.Text <> "" Then
                strwhere = strwhere & " and 体积 = " & CDbl(Me.T_Vol.Text) & ""
            End If

            If T_Mode.Text <> "" Then
                strwhere = strwhere & " and 样式 LIKE '" & Replace(Me.T_Mode.Text, "'", "''") & "%'"
            End If

            If T_Type.Text <> "" Then
                strwhere = strwhere & " and 型号 LIKE '" & Replace(Me.T_Type.Text, "'", "''") & "%'"
            End If
            If T_ProducePlace.Text <> "" Then
                strwhere = strwhere & " and 产地 LIKE '" & Replace(Me.T_ProducePlace.Text, "'", "''") & "%'"
            End If

            If B_GoodsType.Text <> "" Then
                ' The same category box feeds both category filters, through StrOp.LeftStr here
                ' and through StrOp.RightStr in the next clause.
                strwhere = strwhere & " and 货物大类 LIKE '" & Replace(StorageCommonA.StrOp.LeftStr(Me.B_GoodsType.Text), "'", "''") & "%'"
            End If
            If B_GoodsType.Text <> "" Then
                strwhere = strwhere & " and 货物小类 LIKE '" & Replace(StorageCommonA.StrOp.RightStr(Me.B_GoodsType.Text), "'", "''") & "%'"
            End If

            ' This clause is always appended, so results are limited to goods where at least one
            ' of the three status columns is still 0.
            strwhere = strwhere & "and (入库状态 = 0 or 入库检验状态=0 or 调度状态=0)"

            Me.FormInCheck.searchgoods(strwhere)
            ' The condition is handed over before the form closes and disposes itself.
            Me.Close()

            Me.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ' The volume box is cleared explicitly after ClearControl runs on GroupBox1.
        ClearControl(Me.GroupBox1)
        Me.T_Vol.Text = ""
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub

    Private Sub B_GoodsType_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_GoodsType.ButtonClick
        Try

            tb = B_GoodsType

            Dim fact As StorageCommonA.Base
            fact = New StorageCommonA.Base(StorageCommonA.PublicInfo.DTGoodsTypeInfo, _
                                                                        "GoodsType", _
                                                                         "viewGoodsType", _
                                                                    "StorageCommonA.FormAddGoodsType", _
                                                                                       "2", _
                                                                                       "3", _
                                                                                        4, _
                                                                                        3, _
                                                                                     "货物分类")
            fact.a = Me
            ' The picker is shown modally and is disposed only after it returns.
            fact.ShowDialog()
            fact.Dispose()

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub
End Class
