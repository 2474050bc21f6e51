' Event handlers for a goods statistics form. The query button turns every filled filter editor
' into SQL conditions and runs a grouped sum of pieces, weight and volume per owner name and goods
' name. It binds the result to the grid and writes the three column totals into text boxes. Most
' picker buttons set the shared field tb to the clicked editor and hand this form to a
' StorageCommonA.Base dialog through its a property. The storage and salver pickers instead read
' their values back from a FormDepotAdm dialog, while clear empties the filters and grid and exit
' closes and disposes the form.
Imports StorageCommonA
Imports StorageDataAccessA
Imports StorageBusniessFacadeA
Imports MyControl
Partial Public Class FormGoodsInStat
    Inherits FormCss

#Region " Windows 窗体设计器生成的代码 "
#End Region
#Region "过程事件"

    ''' <summary>
    ''' Closes and then disposes the form, so this instance cannot be shown again after exit.
    ''' </summary>
    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Resets the filter editors in both group boxes through ClearControl and binds a new empty
    ''' table so the grid shows no rows.
    ''' </summary>
    Private Sub B_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_clear.Click
        Me.ClearControl(Me.GroupBox1)
        Me.ClearControl(Me.GroupBox2)
        Dim dt As New DataTable
        Me.DataGrid1.DataSource = dt
        dt.Dispose()
    End Sub

    ''' <summary>
    ''' Doubles each single quote so typed text can sit inside a quoted SQL literal, e.g. A'B
    ''' becomes A''B.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Builds the statistics query. str gathers conditions that are appended after a fixed WHERE
    ''' clause, so every fragment must start with "and"; an editor left empty adds nothing.
    ''' </summary>
    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click
        Try
            Dim SQLstr As String
            Dim str, str1 As String
            Dim GoodsStat As StorageBusniessFacadeA.GoodsStatDG
            Dim InGoodsDB As StorageDataAccessA.OrderDB = New StorageDataAccessA.OrderDB
            str = ""
            str1 = " ('0"
            Dim rTotal As Double = 0.0
            Dim wTotal As Double = 0.0
            Dim vTotal As Double = 0.0
            Dim i As Integer
            Dim dtGood As New DataTable
            Dim dtCustomer As New DataTable
            Dim n As DataRow
            Dim InCheckDate1, InCheckDate2, InDate1, InDate2, MoveDate1, MoveDate2, OutCheckDate1, OutCheckDate2, OutDate1, OutDate2, InputDate1, InputDate2 As String
            If T_BillNo.Text <> "" Then
                ' Number fields (委托号 here, and the check, in, move and out numbers below) match as
                ' prefixes: typing 12 finds 12, 120 and 12A. Storage, salver and person fields
                ' below must match exactly.
                str = str & " and  G.委托号 LIKE '" & SqlText(T_BillNo.Text) & "%'"
            End If
            If B_Storage.Text <> "" Then
                str = str & " and  G.库位号 = '" & SqlText(B_Storage.Text) & "' "
            End If
            If B_SalverNo.Text <> "" Then
                str = str & " and  G.托盘号 = '" & SqlText(B_SalverNo.Text) & "' "
            End If
            If B_GoodsType.Text <> "" Then
                ' Goods type holds two parts: the part StrOp.LeftStr returns is matched as a
                ' prefix of 货物大类, and the part StrOp.RightStr returns as a prefix of 货物小类.
                str = str & " and  G.货物大类 LIKE '" & SqlText(StrOp.LeftStr(B_GoodsType.Text)) & "%' and  G.货物小类 LIKE '" & SqlText(StrOp.RightStr(B_GoodsType.Text)) & "%'"
            End If
            If B_InCheckPerson.Text <> "" Then
                str = str & " and  G.入库检验人 ='" & SqlText(B_InCheckPerson.Text) & "'"
            End If
            If B_InPerson.Text <> "" Then
                str = str & " and  G.入库人 ='" & SqlText(B_InPerson.Text) & "'"
            End If
            If B_MovePerson.Text <> "" Then
                str = str & " and  G.移库人 ='" & SqlText(B_MovePerson.Text) & "'"
            End If
            If B_OutCheckPerson.Text <> "" Then
                str = str & " and  G.出库检验人 ='" & SqlText(B_OutCheckPerson.Text) & "'"
            End If
            If B_OutPerson.Text <> "" Then
                str = str & " and  G.出库人 ='" & SqlText(B_OutPerson.Text) & "'"
            End If
            If T_InCheckNo.Text <> "" Then
                str = str & " and  G.入库检验号 LIKE '" & SqlText(T_InCheckNo.Text) & "%'"
            End If
            If t_InNo.Text <> "" Then
                str = str & " and  G.入库号 LIKE '" & SqlText(t_InNo.Text) & "%'"
            End If
            If t_MoveNo.Text <> "" Then
                str = str & " and  G.移库号 LIKE '" & SqlText(t_MoveNo.Text) & "%'"
            End If
            If B_OutCheckNo.Text <> "" Then
                str = str & " and  G.出库检验号 LIKE '" & SqlText(B_OutCheckNo.Text) & "%'"
            End If
            If T_OutNo.Text <> "" Then
                str = str & " and  G.出库号 LIKE '" & SqlText(T_OutNo.Text) & "%'"
            End If
            ' Each range bound joins the date editor text and the time editor text with a space,
            ' so date text D and time text T give "D T".
            InCheckDate1 = Me.InCheckDate1.Text & " " & Me.InCheckTime1.Text
            InCheckDate2 = Me.InCheckDate2.Text & " " & Me.InCheckTime2.Text
            InDate1 = Me.InDate1.Text & " " & Me.InTime1.Text
            InDate2 = Me.InDate2.Text & " " & Me.InTime2.Text
            MoveDate1 = Me.MoveDate1.Text & " " & Me.MoveTime1.Text
            MoveDate2 = Me.MoveDate2.Text & " " & Me.MoveTime2.Text
            OutCheckDate1 = Me.OutCheckDate1.Text & " " & Me.OutCheckTime1.Text
            OutCheckDate2 = Me.OutCheckDate2.Text & " " & Me.OutCheckTime2.Text
            OutDate1 = Me.OutDate1.Text & " " & Me.OutTime1.Text
            OutDate2 = Me.OutDate2.Text & " " & Me.OutTime2.Text
            InputDate1 = Me.InputDate1.Text & " " & Me.InputTime1.Text
            InputDate2 = Me.InputDate2.Text & " " & Me.InputTime2.Text
            ' A range filter is added only when its start date is filled, so a filled time with an
            ' empty date is ignored. An empty end date is replaced by Now, converted to text, so
            ' the range runs up to the moment of the query.
            If Me.InCheckDate1.Text <> "" Then
                If Me.InCheckDate2.Text = "" Then
                    InCheckDate2 = Now
                End If
                ' The bounds are wrapped in # date delimiters, and between includes both ends.
                str = str & " and 入库检验时间 between #" & InCheckDate1 & "# and #" & InCheckDate2 & "#"
            End If
            If Me.InDate1.Text <> "" Then
                If Me.InDate2.Text = "" Then
                    InDate2 = Now
                End If
                str = str & " and  G.入库时间 between #" & InDate1 & "# and #" & InDate2 & "#"
            End If
            If Me.MoveDate1.Text <> "" Then
                If Me.MoveDate2.Text = "" Then
                    MoveDate2 = Now
                End If
                str = str & " and  G.移库时间 between #" & MoveDate1 & "# and #" & MoveDate2 & "#"
            End If
            If Me.OutCheckDate1.Text <> "" Then
                If Me.OutCheckDate2.Text = "" Then
                    OutCheckDate2 = Now
                End If
                str = str & " and  G.出库检验时间 between #" & OutCheckDate1 & "# and #" & OutCheckDate2 & "#"
            End If
            If Me.OutDate1.Text <> "" Then
                If Me.OutDate2.Text = "" Then
                    OutDate2 = Now
                End If
                str = str & " and  G.出库时间 between #" & OutDate1 & "# and #" & OutDate2 & "#"
            End If
            If Me.InputDate1.Text <> "" Then
                If Me.InputDate2.Text = "" Then
                    InputDate2 = Now
                End If
                str = str & " and  G.录入时间 between #" & InputDate1 & "# and #" & InputDate2 & "#"
            End If
            If B_InCheckState.Text <> "" Then
                ' State combos filter numerically: Val reads the leading number of the part
                ' StrOp.LeftStr returns, so text with no leading digits compares as 0.
                str = str & " and  G.入库检验状态=" & Val(StrOp.LeftStr(B_InCheckState.Text)) & " "
            End If
            If Me.C_Inflag.Text <> "" Then
                str = str & " and  G.入库状态=" & Val(StrOp.LeftStr(Me.C_Inflag.Text)) & " "
            End If
            If C_MoveFlag.Text <> "" Then
                str = str & " and  G.移库状态=" & Val(StrOp.LeftStr(Me.C_MoveFlag.Text)) & " "
            End If

            If B_OutCheckState.Text <> "" Then
                str = str & " and  G.出库检验状态=" & Val(StrOp.LeftStr(Me.B_OutCheckState.Text)) & " "
            End If
            If B_OutState.Text <> "" Then
                str = str & " and  G.出库状态=" & Val(StrOp.LeftStr(Me.B_OutState.Text)) & " "
            End If
            ' Only rows with 调度状态 = 1 are counted, whatever the editors hold.
            str = str + " and G.调度状态=1 "

            Dim tmpstr As String
            ' Here quotes are swapped for the mark ‘ instead of being doubled by SqlText. The
            ' owner lookup runs even when B_Customer is empty, but its result is used only when a
            ' customer is chosen.
            tmpstr = Replace(StrOp.LeftStr(B_Customer.Text), "'", "‘")
            dtCustomer = InGoodsDB.Infoview("委托号", " and 货主编号='" & tmpstr & "'", "")
            If B_Customer.Text <> "" Then
                If dtCustomer.Rows.Count > 0 Then
                    ' The customer becomes an OR list of its 委托号 values after an opening
                    ' parenthesis; i is still 0 here, so the first row seeds the list and the loop
                    ' adds the rest. With rows A and B, str ends in " and ( G.委托号 = 'A'  or G.委托号
                    ' = 'B' ". The query closes the parenthesis right after str, which works
                    ' because this is the last fragment appended.
                    str = str + (" and ( G.委托号 = '" & dtCustomer.Rows(i).Item(0) & "' ")
                    For i = 1 To dtCustomer.Rows.Count - 1
                        str = str + (" or G.委托号 = '" & dtCustomer.Rows(i).Item(0) & "' ")
                    Next
                    ' Both query forms join goods to orders on 订单编号, skip rows whose isdel is not
                    ' 0, and sum pieces, weight and volume per owner name and goods name. They
                    ' differ only in the closing parenthesis.
                    SQLstr = "select O.货主名称,G.货物名称,sum(G.件数) as 件数,sum(G.重量) as 重量,sum(G.体积) as 体积 from viewgoods as G ,viewOrder as O where G.订单编号=O.订单编号 and G.isdel=0 " & str & ") group by O.货主名称,G.货物名称"
                Else
                    ' A customer with no 委托号 rows stops here without querying, leaving the grid
                    ' and totals as they were.
                    MsgBox("无满足条件的货物信息")
                    Exit Sub
                End If
            Else
                SQLstr = "select O.货主名称,G.货物名称,sum(G.件数) as 件数,sum(G.重量) as 重量,sum(G.体积) as 体积 from viewgoods as G ,viewOrder as O where G.订单编号=O.订单编号 and G.isdel=0 " & str & " group by O.货主名称,G.货物名称"
            End If


            ' GoodsStat runs the SQL text and returns the table. The table is bound first, and
            ' GoodsStatDG formats the grid only after that.
            dtGood = InGoodsDB.GoodsStat(SQLstr)
            Me.DataGrid1.DataSource = dtGood
            GoodsStat = New StorageBusniessFacadeA.GoodsStatDG(Me.DataGrid1)
            GoodsStat.getFormatDataGrid()
            If dtGood.Rows.Count > 0 Then
                ' Totals add columns 2, 3 and 4 (件数, 重量, 体积 in select order) over all rows, and
                ' with no rows the three boxes show 0. For two rows with 件数 3 and 5, the piece
                ' total is 8.
                For i = 0 To dtGood.Rows.Count - 1
                    n = dtGood.Rows(i)
                    rTotal = rTotal + n.Item(2)
                    wTotal = wTotal + n.Item(3)
                    vTotal = vTotal + n.Item(4)
                    n = Nothing
                Next
            End If
            T_Amount.Text = rTotal
            T_weight.Text = wTotal
            T_vol.Text = vTotal
            dtGood.Dispose()
        Catch ex As Exception
            ' Any failure in building, querying or totalling shows Err.Description, which inside a
            ' Catch holds the message of the caught exception.
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_MovePerson_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_MovePerson.ButtonClick
        Try

            ' tb records which editor was clicked before the dialog opens, and the form is handed
            ' over as a. The same user list opens for the in-check, in, move, out-check and out
            ' person editors.
            tb = B_MovePerson
            Dim FormUser As StorageCommonA.Base = New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "", 4, 3, "用户")
            FormUser.a = Me
            ' ShowDialog blocks until the picker closes, so Dispose runs only after the choice is
            ' made.
            FormUser.ShowDialog()
            FormUser.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_OutPerson_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_OutPerson.ButtonClick
        Try

            tb = B_OutPerson
            Dim FormUser As StorageCommonA.Base = New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "", 4, 3, "用户")
            FormUser.a = Me
            FormUser.ShowDialog()
            FormUser.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_OutCheckPerson_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_OutCheckPerson.ButtonClick
        Try

            tb = B_OutCheckPerson
            Dim FormUser As StorageCommonA.Base = New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "", 4, 3, "用户")
            FormUser.a = Me
            FormUser.ShowDialog()
            FormUser.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_InPerson_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_InPerson.ButtonClick
        Try

            tb = B_InPerson
            Dim FormUser As StorageCommonA.Base = New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "", 4, 3, "用户")
            FormUser.a = Me
            FormUser.ShowDialog()
            FormUser.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_GoodsType_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_GoodsType.ButtonClick
        Try

            tb = B_GoodsType
            ' Same pattern as the person pickers, but over the goods type table and with the sixth
            ' argument set to 3 instead of empty.
            Dim FormUser As StorageCommonA.Base = New StorageCommonA.Base(StorageCommonA.PublicInfo.DTGoodsTypeInfo, "GoodsType", "viewGoodsType", "StorageCommonA.FormAddGoodsType", "2", "3", 4, 3, "货物分类")
            FormUser.a = Me
            FormUser.ShowDialog()
            FormUser.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_Storage_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Storage.ButtonClick
        Try
            Dim temp As Integer
            Dim FormDepot As WinformsB.FormDepotAdm = New WinformsB.FormDepotAdm
            temp = FormDepot.ShowDialog()
            ' 6 is DialogResult.Yes; on any other result the editors keep their values. Choosing a
            ' new storage clears the salver, so a salver from an earlier location is not kept with
            ' it.
            If temp = 6 Then
                B_Storage.Text = FormDepot.Depotcode
                B_SalverNo.Text = ""
            End If
            FormDepot.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub B_Customer_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Customer.ButtonClick
        Try

            tb = B_Customer
            ' Owner picker over the customer table, with 1 and 2 as fifth and sixth arguments. The
            ' text left in B_Customer is later passed through StrOp.LeftStr to look up 货主编号.
            Dim FormUser As StorageCommonA.Base = New StorageCommonA.Base(StorageCommonA.PublicInfo.DTCustomerInfo, "Customer", "viewCustomer", "StorageCommonA.FormAddCustomer", "1", "2", 4, 3, "货主")
            FormUser.a = Me
            FormUser.ShowDialog()
            FormUser.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_InCheckPerson_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_InCheckPerson.ButtonClick
        Try


            tb = B_InCheckPerson
            Dim FormUser As StorageCommonA.Base = New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewuser", "StorageCommonA.FormAddUser", "2", "", 4, 3, "用户")
            FormUser.a = Me
            FormUser.ShowDialog()
            FormUser.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub B_SalverNo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_SalverNo.ButtonClick
        Try
            Dim temp As Integer
            Dim FormDepot As WinformsB.FormDepotAdm = New WinformsB.FormDepotAdm
            temp = FormDepot.ShowDialog()
            ' On Yes, both the salver and its storage are copied from the same dialog choice, so
            ' the pair stays consistent.
            If temp = 6 Then
                Me.B_SalverNo.Text = FormDepot.SalverNo
                Me.B_Storage.Text = FormDepot.Depotcode
            End If
            FormDepot.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

End Class
