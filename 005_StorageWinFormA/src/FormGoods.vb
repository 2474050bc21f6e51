' Form for entering or viewing one goods line of a bill. The caller sets BillNo and OrderNo before
' showing it, and Load copies them into the boxes. When t_id is non-empty after Load, that record
' is read through GoodsDB and shown. Enter gathers the boxes, fills blank numbers with defaults
' and passes everything to GoodsBF.save. The category button opens a shared Base picker dialog
' that works with this form.
Imports StorageCommonA
Imports StorageCommonA.StrOp
Imports StorageCommonA.FormCss
Imports StorageBusniessFacadeA
Imports StorageDataAccessA
Public Class FormGoods

    Dim bf As New GoodsBF

    ''' <summary>
    ''' Set by the caller before Load runs. Enter reads the bill number back from T_BillNo, but it
    ''' sends this OrderNo field, not T_OrderNo.
    ''' </summary>
    Public BillNo, OrderNo As String
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ClearControl(GroupBox1)
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click
        Try
            ' This local shadows the BillNo field, so any edit to T_BillNo is what gets saved.
            Dim BillNo As String = T_BillNo.Text
            Dim GoodsState As String = T_State.Text
            Dim GoodsColor As String = T_Color.Text
            Dim GoodsName As String = T_GoodsName.Text
            Dim GoodsNo As String = T_GoodsNo.Text

            Dim Packaging As String = T_Packaging.Text
            Dim GoodsType As String = T_Type.Text
            Dim GoodsMode As String = T_Mode.Text

            Dim GoodsVol As String
            ' A blank box is sent as the text "0", because the integer 0 is converted to a String.
            ' Text such as "1.5" is sent as typed, with no numeric check here.
            If T_Vol.Text = "" Then
                GoodsVol = 0
            Else
                GoodsVol = T_Vol.Text
            End If
            Dim GoodsAmount As String
            If T_Amount.Text = "" Then
                GoodsAmount = 0
            Else
                GoodsAmount = T_Amount.Text
            End If
            Dim GoodsWeight As String
            If T_Weight.Text = "" Then
                GoodsWeight = 0
            Else
                GoodsWeight = T_Weight.Text
            End If
            Dim GoodsUnits As String = T_Units.Text

            Dim ShelfLife As String = T_ShelfLife.Text
            Dim ProducePlace As String = T_ProducePlace.Text
            ' CStr and the Now conversion below use the current culture's date format. No date
            ' picked is sent as "", which the save checks where the goods type needs a date.
            Dim ProduceDate As String = IIf(t_ProduceDate.Text = "", "", CStr(t_ProduceDate.DateTime))

            Dim Length As String = T_Length.Text
            Dim Width As String = T_Width.Text
            Dim Height As String = T_Height.Text
            ' Reads the same box that Load fills as the two category columns joined by "/". Single
            ' quotes are swapped for "‘" in both parts before saving.
            Dim Category As String = Replace(LeftStr(B_GoodsType.Text), "'", "‘")
            Dim SubCategory As String = Replace(RightStr(B_GoodsType.Text), "'", "‘")
            Dim Input As String = PublicInfo.realname
            Dim InputTime As String = Now
            ' save returns 1 when a check fails, which keeps the input on screen; a saved line
            ' closes the form.
            If bf.save(ID, BillNo, OrderNo, GoodsState, GoodsColor, GoodsNo, GoodsName, Packaging, GoodsType, GoodsMode, GoodsAmount, GoodsUnits, GoodsWeight, GoodsVol, ShelfLife, ProducePlace, ProduceDate, Length, Width, Height, Category, SubCategory, Input, InputTime) <> 1 Then
                ' Reached for any result other than 1. The form is closed and disposed, so it
                ' can't be shown again.
                Me.Close()
                Me.Dispose()
            Else
                Exit Sub
            End If
        Catch ex As Exception
            ' Any failure is only shown in a message box, and the form stays open.
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub FormGoods_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            Dim db As New GoodsDB
            T_BillNo.Text = BillNo
            T_OrderNo.Text = OrderNo
            t_id.Text = ID
            ' An empty id means a new line, so the boxes stay blank apart from the bill and order
            ' numbers.
            If t_id.Text.Length > 0 Then
                ' CLng throws on non-numeric text before the id is placed in the filter. If no row
                ' matches, Rows(0) throws, and both errors end in the message box below.
                dt = db.Infoview("*", "and id =" & CLng(ID), "")
                With dt.Rows(0)
                    T_State.Text = .Item("货物状态")
                    T_Color.Text = .Item("颜色")
                    T_GoodsNo.Text = .Item("货物编号")
                    T_GoodsName.Text = .Item("货物名称")
                    T_Packaging.Text = .Item("包装方式")
                    T_Type.Text = .Item("型号")
                    T_Mode.Text = .Item("样式")
                    T_Amount.Text = .Item("件数")
                    T_Units.Text = .Item("单位")
                    T_Weight.Text = .Item("重量")
                    T_Vol.Text = .Item("体积")
                    T_ShelfLife.Text = .Item("保质期")
                    t_ProduceDate.EditValue = .Item("生产日期")
                    T_ProducePlace.Text = .Item("产地")
                    T_Length.Text = .Item("长")
                    T_Width.Text = .Item("宽")
                    T_Height.Text = .Item("高")
                    B_GoodsType.Text = .Item("货物大类") + "/" + .Item("货物小类")
                End With
                ' Only lines still in the one state value tested here can be saved again. Any
                ' other state disables Enter.
                If T_State.Text <> "未入库" Then
                    B_Enter.Enabled = False
                End If
                dt.Dispose()
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_GoodsType_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_GoodsType.ButtonClick
        Try
            ' tb is pointed at this box before the dialog opens, and pf.a is given this form, as
            ' the shared picker code uses both.
            tb = B_GoodsType

            Dim pf As Base = New Base(PublicInfo.DTGoodsTypeInfo, "GoodsType", "viewGoodsType", "StorageCommonA.FormAddGoodsType", "2", "3", 4, 3, "货物分类")
            pf.a = Me
            pf.ShowDialog()
            pf.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub


End Class
