' Edits one storage order: the form loads the order, its goods, fees and exception records, and
' saves the order header through OrderBF. The shared ID value connects the steps. Load copies ID
' into t_id and loads the order only when ID is non-empty; otherwise it prepares a new bill
' number. Saving a new order reads its id back into ID, so later saves and the goods and fee
' dialogs work on the stored order. Each goods or fee dialog opens modally and is disposed, and
' the matching grid is then reloaded through goodsreshow or feereshow.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports StorageCommonA
Imports StorageCommonA.FormCss
Imports MyControl
Imports StorageCommonA.UpdateData
Imports System.ComponentModel
Imports System.ComponentModel.Component
Imports StorageBusniessFacadeA
Imports StorageDataAccessA
Imports DevExpress
Imports DevExpress.Utils
Imports StorageBusniessFacadeA.CWareHouse
Imports StorageCommonA.PublicInfo

Public Class FormAccountInfo
    ''' <summary>
    ''' Order business object; only its save method is used, to write the order header.
    ''' </summary>
    Dim bf As New OrderBF
    ''' <summary>
    ''' Order data access, shared by Load, the delete handlers and the reshow helpers for every grid
    ''' query.
    ''' </summary>
    Dim da As New OrderDB
    ''' <summary>
    ''' Status passed to bf.save. The default applies to new orders; Load replaces it with the
    ''' stored 状态, so saving an existing order keeps its status.
    ''' </summary>
    Dim State As String = "未入库"

    Public Sub New()
        MyBase.New()

        'Windows 窗体设计器要求该调用。
        InitializeComponent()

    End Sub

    Private Sub b_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_exit.Click
        Me.Close()
    End Sub

    Private Sub B_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_save.Click
        Try
            Dim _orderno As String
            Dim _billno As String
            Dim _customerid As String
            Dim _customername As String
            Dim _mblno As String
            Dim _amount As String
            Dim _vol As String
            Dim _weight As String
            Dim _feeway As String
            Dim _userid As String
            Dim _memo As String
            Dim _indate As String
            Dim _outdate As String
            Dim _orderdate As String
            Dim _realname As String
            Dim object_da As New OrderDB
            Dim object_dt As New DataTable
            _orderno = Me.T_OrderNo.Text
            _billno = Me.T_billno.Text
            _mblno = Me.T_Value.Text
            ' B_Customer holds the customer code and name together (Load writes them as code + "/"
            ' + name). Single quotes are swapped for a full-width quote rather than doubled.
            _customerid = Replace(StrOp.LeftStr(Me.B_Customer.Text), "'", "‘")
            _customername = Replace(StrOp.RightStr(Me.B_Customer.Text), "'", "‘")
            _amount = Me.T_Amount.Text
            _vol = Me.T_vol.Text
            _weight = Me.T_weight.Text
            _feeway = Me.t_FeeWay.Text
            _userid = Me.B_Person.Text
            _memo = Me.m_memo.Text
            ' Date and time editors are joined with one space into a single text value for each of
            ' the three timestamps.
            _indate = Me.DateEdit1.Text + " " + Me.TimeEdit1.Text
            _outdate = Me.DateEdit2.Text + " " + Me.TimeEdit2.Text
            _orderdate = Me.DateEdit3.Text + " " + Me.TimeEdit3.Text
            _realname = realname
            ' For a new order, an existing row with the same 委托号 ends the save with no message.
            ' This keeps the read-back below from matching another order's id.
            If ID = "" Then
                If object_da.Infoview("*", " and 委托号 ='" & Replace(_billno, "'", "''") & "'", "").Rows.Count > 0 Then
                    Exit Sub
                End If
            End If
            ' ID decides between insert and update: empty for a new order, the loaded id when
            ' editing. A new order's id is read back once saved, so saving again updates it.
            bf.save(ID, State, _orderno, _billno, _customerid, _customername, _orderdate, _mblno, _amount, _vol, _weight, _indate, _outdate, _feeway, _memo, _userid, _realname)
            If ID = "" Then
                ' Reads the new id back by bill number, ignoring soft-deleted rows (Isdel = 0).
                ' Unlike the other queries here, the bill number goes in as a ? parameter instead
                ' of being spliced into the text. If no row comes back, ID stays empty and the
                ' next save is treated as new again.
                object_dt = New DBOP.DBOPA().search("select id from ViewOrder where Isdel = 0 and 委托号 = ?", _billno).Tables(0)
                If object_dt.Rows.Count > 0 Then ID = CStr(object_dt.Rows(0).Item(0))
            End If
            object_dt.Dispose()
        Catch ex As Exception
            ' Any failure in gathering, checking or saving only shows the error text, so a failed
            ' save leaves ID unchanged.
            MsgBox(Err.Description)
        End Try


    End Sub

    Private Sub b_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_clear.Click
        ' Resets the controls inside GroupBox1, which hold the order header. ID is not reset, so a
        ' later save still targets the loaded order.
        ClearControl(GroupBox1)

    End Sub
    Private Sub FormAccountInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            Dim dt1 As New DataTable
            Dim dtFee As New DataTable
            Dim dtwarning As New DataTable
            ' t_id mirrors ID and is the switch for the rest of Load: non-empty loads an existing
            ' order, empty prepares a new one.
            Me.t_id.Text = ID
            Dim _orderKeyid As String
            _orderKeyid = Me.t_id.Text
            Dim _billno As String
            Dim _customerinfo As String
            Dim _orderno As String
            Dim _indate As String
            Dim _outdate As String
            Dim _orderdate As String
            If Me.t_id.Text.Length > 0 Then
                ' The id is concatenated into the filter without quotes, so it must be numeric
                ' text.
                dt = da.Infoview("*", " and id =" & _orderKeyid, "")
                ' The three timestamps come back as text in the pattern yyyy-MM-dd hh:mm:ss, so
                ' the Substring calls below can cut them. Characters 0-9 hold the date, character
                ' 10 is the space, and 11-18 hold the time.
                dt1 = da.Dateview("format(预计入库时间,'yyyy-MM-dd hh:mm:ss'),format(预计出库时间,'yyyy-MM-dd hh:mm:ss'),format(录入时间,'yyyy-MM-dd hh:mm:ss')", "and id =" & _orderKeyid & "", "")
                ' Rows(0) throws when no order matches the id. The Catch below reports it, and the
                ' form stays mostly empty.
                With dt.Rows(0)
                    _orderno = .Item("订单编号")
                    Me.T_OrderNo.Text = _orderno
                    _billno = .Item("委托号")
                    State = .Item("状态")
                    Me.T_billno.Text = _billno
                    Me.T_Value.Text = .Item("价值")
                    _customerinfo = .Item("货主名称")
                    ' Stored as code + "/" + name, the same combined form that B_save_Click splits
                    ' apart.
                    Me.B_Customer.Text = .Item("货主编号") + "/" + .Item("货主名称")
                    Me.T_Amount.Text = .Item("件数")
                    Me.T_vol.Text = .Item("体积")
                    Me.T_weight.Text = .Item("重量")
                    Me.t_FeeWay.Text = .Item("计费方式")
                    Me.m_memo.Text = .Item("备注")
                    Me.B_Person.Text = .Item("销售人")
                    _indate = dt1.Rows(0).Item(0)
                    _outdate = dt1.Rows(0).Item(1)
                    _orderdate = dt1.Rows(0).Item(2)
                    '货物信息
                    dt1 = da.GoodsInfoview("id,货物状态,委托号,货物编号,货物名称,货物大类,货物小类,包装方式,件数,重量,体积,型号,颜色,样式,产地,生产日期,保质期,长,宽,高", "and 订单编号 ='" & Replace(_orderno, "'", "''") & "'", "")
                    Me.DataGrid1.DataSource = dt1
                    Dim dg As New FormGoodsDG(DataGrid1)
                    dg.getFormatDataGrid()
                    dt.Dispose()
                    dt1.Dispose()
                    dtFee = da.FeeInfoview("id,帐单编号,委托号,费用类型,费用对象,应收,应付,备注", "and 委托号 ='" & Replace(_billno, "'", "''") & "'", "")
                    Me.DataGrid2.DataSource = dtFee
                    Dim dg1 As New FormDG(DataGrid2)
                    dg1.getFormatDataGrid()
                    dtFee.Dispose()
                    Dim warningDbObeject As New WarningDB '异常
                    ' Exception records for this order, newest first. Each 差异 column is computed
                    ' in the query as exception value minus system value, so 10 system pieces and
                    ' 8 reported pieces give -2.
                    dtwarning = warningDbObeject.Infoview("id,异常编号,订单编号,委托号,货物名称,备注,操作人,操作时间,系统件数,异常件数,(异常件数-系统件数) as 差异件数,系统重量,异常重量,(异常重量-系统重量) as 差异重量,系统体积,异常体积,(异常体积-系统体积) as 差异体积", "and 订单编号 ='" & Replace(_orderno, "'", "''") & "'", " order by 操作时间 DESC")

                    Me.DataGrid3.DataSource = dtwarning
                    Dim dgwarning As New FormWarningDG(DataGrid3)
                    dgwarning.getFormatDataGrid()
                    dtwarning.Dispose()
                    ' Each date editor gets the first 10 characters and each time editor the 8
                    ' characters from index 11. A stored timestamp shorter than 19 characters
                    ' would make Substring throw.
                    Me.DateEdit1.DateTime = CDate(_indate.Substring(0, 10))
                    Me.TimeEdit1.Time = CDate(_indate.Substring(11, 8))
                    Me.DateEdit2.DateTime = CDate(_outdate.Substring(0, 10))
                    Me.TimeEdit2.Time = CDate(_outdate.Substring(11, 8))
                    Me.DateEdit3.DateTime = CDate(_orderdate.Substring(0, 10))
                    Me.TimeEdit3.Time = CDate(_orderdate.Substring(11, 8))
                End With
                Dim myCustomerDB As New CustomerDB
                Dim dtCustomer As New DataTable
                ' Contact details are matched by company name (货主名称), not by customer code.
                dtCustomer = myCustomerDB.Infoview("Person,Tel,mobile,address", "and CompanyName='" & Replace(_customerinfo, "'", "''") & "'", "")

                ' With no matching customer, Load stops here. The grids and dates are already
                ' filled, and only the contact fields stay empty.
                If dtCustomer.Rows.Count = 0 Then
                    MsgBox("不存在该货主")
                    Exit Sub
                End If
                Me.T_Person.Text = dtCustomer.Rows(0).Item(0)
                Me.T_Address.Text = dtCustomer.Rows(0).Item(3)
                Me.T_Tel.Text = dtCustomer.Rows(0).Item(1)
                ' Falls back to the mobile number when the telephone field is empty.
                If Me.T_Tel.Text = "" Then
                    Me.T_Tel.Text = dtCustomer.Rows(0).Item(2)
                End If
            End If
            If Me.t_id.Text.Length = 0 Then
                ' ToLongDateString drops the time part, so the date editor gets midnight of today;
                ' the time editor gets the current time separately.
                Me.DateEdit3.DateTime = CDate(Now.ToLongDateString)
                Me.TimeEdit3.Time = CDate(Now.ToLongTimeString)
                ' A new order gets a generated bill number, "Y" followed by da.add. ID is reset so
                ' the first save inserts.
                Me.T_billno.Text = "Y" + da.add
                ID = ""

            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Add_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Add.Click
        Try
            Dim myGoods As New FormGoods
            ' The goods dialog is tied to this order by bill number and order number, so the order
            ' should be saved first.
            myGoods.BillNo = Me.T_billno.Text
            myGoods.OrderNo = Me.T_OrderNo.Text
            myGoods.ShowDialog()
            ' ShowDialog does not dispose the form when it closes, so the dialog is disposed here
            ' before the grid is reloaded.
            myGoods.Dispose()
            goodsreshow()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_amend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_amend.Click
        Try
            If Me.DataGrid1.CurrentRowIndex = -1 Then Exit Sub
            Dim myGoods As New FormGoods
            ' Cells are read by position from the goods column list: 0 is id and 2 is 委托号.
            ' Reordering that list in GoodsInfoview calls would break this.
            myGoods.BillNo = Me.DataGrid1(Me.DataGrid1.CurrentRowIndex, 2).ToString
            myGoods.OrderNo = Me.T_OrderNo.Text
            myGoods.ID = Me.DataGrid1(Me.DataGrid1.CurrentRowIndex, 0).ToString
            myGoods.ShowDialog()
            myGoods.Dispose()
            goodsreshow()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub DataGrid1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGrid1.DoubleClick
        Try
            ' CurrentRowIndex is -1 when the grid has no current row. This opens the same editor
            ' as B_amend_Click, but the grid is not reloaded afterwards.
            If Me.DataGrid1.CurrentRowIndex = -1 Then Exit Sub
            Dim myGoods As New FormGoods
            myGoods.BillNo = Me.DataGrid1(Me.DataGrid1.CurrentRowIndex, 2).ToString
            myGoods.OrderNo = Me.T_OrderNo.Text
            myGoods.ID = Me.DataGrid1(Me.DataGrid1.CurrentRowIndex, 0).ToString
            myGoods.ShowDialog()
            myGoods.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_delete.Click
        Try
            Dim myStorageAxe As New StorageCommonA.UpdateData.MassUpdate
            Dim Pub As New PublicClass
            Dim _infoDT As New DataTable
            Dim _billno As String
            _billno = Me.T_billno.Text
            If Me.DataGrid1.CurrentRowIndex = -1 Then Exit Sub
            If PublicClass.DeleteYesNo() Then
                ' MassUpdate receives the grid, the statement prefix and column 0 (id) to build
                ' the id list for the selected rows. Goods are only flagged isdel = 1, not
                ' removed.
                myStorageAxe.Update(Me.DataGrid1, "update [goods] set [isdel]=1 where id in ", 0)
                ' This reload filters by 委托号. goodsreshow below then replaces it with the
                ' order-number view, which is what the grid finally shows.
                _infoDT = da.GoodsInfoview("id,货物状态,委托号,货物编号,货物名称,货物大类,货物小类,包装方式,件数,重量,体积,型号,颜色,样式,产地,生产日期,保质期,长,宽,高", "and 委托号 ='" & Replace(_billno, "'", "''") & "'", "")
                Me.DataGrid1.DataSource = _infoDT
                Dim dg As New FormGoodsDG(DataGrid1)
                dg.getFormatDataGrid()
                PublicClass.DeleteSuccess()
            End If
            ' Runs whether or not the delete was confirmed, so the grid is always refreshed.
            _infoDT.Dispose()
            goodsreshow()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_FeeDelete.Click
        Try
            Dim myStorageAxe As New StorageCommonA.UpdateData.MassUpdate
            Dim Pub As New PublicClass
            Dim _infoDT As New DataTable
            Dim _billno As String
            _billno = Me.T_billno.Text
            If Me.DataGrid2.CurrentRowIndex = -1 Then Exit Sub
            If PublicClass.DeleteYesNo() Then
                ' Fee rows are soft-deleted by id from column 0 of DataGrid2, the same way as
                ' goods.
                myStorageAxe.Update(Me.DataGrid2, "update [fee] set [isdel]=1 where id in ", 0)
                ' This column list leaves out 费用对象. The grid briefly shows it, until feereshow
                ' reloads the full fee columns.
                _infoDT = da.FeeInfoview("id,帐单编号,委托号,费用类型,应收,应付,备注", " and 委托号 ='" & Replace(_billno, "'", "''") & "'", "")
                Me.DataGrid2.DataSource = _infoDT
                Dim dg As New FormDG(DataGrid2)
                dg.getFormatDataGrid()
                PublicClass.DeleteSuccess()
            End If
            _infoDT.Dispose()
            feereshow()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub


    Private Sub B_FeeAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_FeeAdd.Click
        Dim myFee As New FormFee
        myFee.billno = Me.T_billno.Text
        ' The fee's target defaults to the customer-name part of B_Customer.
        myFee.FeeObject = StrOp.RightStr(Me.B_Customer.Text)
        myFee.ShowDialog()
        myFee.Dispose()
        feereshow()
    End Sub

    ''' <summary>
    ''' The fee id is written straight into the dialog's t_id box, unlike goods, which use an ID
    ''' property.
    ''' </summary>
    Private Sub B_FeeAmend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_FeeAmend.Click
        Try
            Dim myFee As New FormFee
            If Me.DataGrid2.CurrentRowIndex = -1 Then Exit Sub
            myFee.billno = Me.T_billno.Text
            myFee.t_id.Text = Me.DataGrid2(Me.DataGrid2.CurrentRowIndex, 0).ToString
            myFee.ShowDialog()
            myFee.Dispose()
            feereshow()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub DataGrid2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGrid2.DoubleClick
        Try
            Dim myFee As New FormFee
            If Me.DataGrid2.CurrentRowIndex = -1 Then Exit Sub
            myFee.billno = Me.T_billno.Text
            myFee.t_id.Text = Me.DataGrid2(Me.DataGrid2.CurrentRowIndex, 0).ToString
            myFee.ShowDialog()
            myFee.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub
    Private Sub B_Customer_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Customer.ButtonClick
        Try
            ' tb is assigned the editor that the picker should fill before Base opens. The
            ' customer name is then read back from B_Customer after the dialog closes.
            tb = B_Customer
            Dim myBaseForm As New Base(DTCustomerInfo, "Customer", "viewCustomer", "StorageCommonA.FormAddCustomer", "1", "2", 4, 3, "货主")

            myBaseForm.a = Me
            myBaseForm.ShowDialog()
            myBaseForm.Dispose()
            Dim _CustomerName As String
            _CustomerName = Replace(StrOp.RightStr(Me.B_Customer.Text), "'", "‘")
            Dim object_customerDB As New CustomerDB
            Dim object_infoDT As New DataTable
            ' The name here had single quotes turned into a full-width quote, while Load doubles
            ' them. The two lookups can therefore differ for names containing a quote.
            object_infoDT = object_customerDB.Infoview("Person,Tel,mobile,address", "and CompanyName='" & _CustomerName & "'", "")
            ' If no customer matches, the contact fields keep their previous values.
            If object_infoDT.Rows.Count = 0 Then
                Exit Sub
            End If
            Me.T_Person.Text = object_infoDT.Rows(0).Item(0)
            Me.T_Address.Text = object_infoDT.Rows(0).Item(3)
            Me.T_Tel.Text = object_infoDT.Rows(0).Item(1)
            If Me.T_Tel.Text = "" Then
                Me.T_Tel.Text = object_infoDT.Rows(0).Item(2)
            End If
            object_infoDT.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try


    End Sub
    Private Sub B_Person_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Person.ButtonClick
        Try
            ' Same picker pattern as the customer button, this time filling B_Person from the user
            ' list.
            tb = B_Person
            Dim myBaseForm As New Base(DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "用户")
            myBaseForm.a = Me
            myBaseForm.ShowDialog()
            myBaseForm.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the goods grid for the current order number and reapplies FormGoodsDG formatting; it
    ''' needs T_OrderNo to be filled.
    ''' </summary>
    Sub goodsreshow()
        Dim _infoDT As New DataTable
        Dim _orderno As String
        _orderno = Me.T_OrderNo.Text
        _infoDT = da.GoodsInfoview("id,货物状态,委托号,货物编号,货物名称,货物大类,货物小类,包装方式,件数,重量,体积,型号,颜色,样式,产地,生产日期,保质期,长,宽,高", "and 订单编号 ='" & Replace(_orderno, "'", "''") & "'", "")
        Me.DataGrid1.DataSource = _infoDT
        Dim dg As New FormGoodsDG(DataGrid1)
        dg.getFormatDataGrid()
        _infoDT.Dispose()
    End Sub

    Private Sub B_GoodsReShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_GoodsReShow.Click
        goodsreshow()
    End Sub
    ''' <summary>
    ''' Reloads the fee grid by bill number (委托号) with the full fee column list and FormDG
    ''' formatting.
    ''' </summary>
    Sub feereshow()
        Dim _billno As String
        Dim _infoDT As New DataTable
        _billno = Me.T_billno.Text
        _infoDT = da.FeeInfoview("id,帐单编号,委托号,费用类型,费用对象,应收,应付,备注", "and 委托号 ='" & Replace(_billno, "'", "''") & "'", "")
        Me.DataGrid2.DataSource = _infoDT
        Dim dg As New FormDG(DataGrid2)
        dg.getFormatDataGrid()
        _infoDT.Dispose()
    End Sub
    Private Sub B_FeeReShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_FeeReShow.Click
        feereshow()
    End Sub
End Class
