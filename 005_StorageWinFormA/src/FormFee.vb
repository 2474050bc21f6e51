''' <summary>
''' A dialog for entering or editing one fee record tied to a bill. On load, a non-empty hidden id
''' box means an existing record: it is read through FeeDB and shown as either a receivable or a
''' payable amount. An empty id box means a new record: it gets a fresh account number, and the fee
''' object the caller placed in FeeObject is shown. Saving gathers the fields, the current user's
''' real name and the current time, and passes them to FeeBF.save. The form closes only when that
''' call returns True. Callers should set billno and FeeObject before the form loads.
''' </summary>
Public Class FormFee
    Inherits StorageCommonA.FormCss
    Public billno, FeeObject As String
    Private Sub B_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Save.Click
        Try

            Dim FeeBF As New StorageBusniessFacadeA.FeeBF
            Dim AccountNo As String
            Dim DeclareNo As String
            Dim FeeType As String
            Dim m_memo As String
            Dim money As String
            Dim DirectoryName As String
            Dim DataTime As String

            AccountNo = T_AccountNo.Text
            billno = T_billno.Text
            m_memo = Me.m_memo.Text
            FeeType = B_FeeType.Text
            FeeObject = Me.B_FeeObject.Text
            DirectoryName = C_IO.Text
            money = T_money.Text
            DeclareNo = StorageCommonA.PublicInfo.realname
            ' DataTime is a String, so Now is converted to text in the current culture's date
            ' format.
            DataTime = Now

            ' When save returns False, the form stays open with its entries intact, and no message
            ' is shown here.
            If Not FeeBF.save(ID, AccountNo, billno, FeeType, FeeObject, DirectoryName, money, m_memo, DeclareNo, DataTime) Then Exit Sub

            MsgBox("保存成功")
            Close()
            Dispose()

        Catch ex As Exception
            ' Any exception is reported through Err.Description in a message box rather than
            ' passed on, so the form stays open.
            MsgBox(Err.Description)
        End Try

    End Sub
    Private Sub FormFee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim FeeDB As New StorageDataAccessA.FeeDB
            Dim dt As New DataTable
            Dim AdminCodeDB As New StorageDataAccessA.AdminCodeDB
            T_billno.Text = billno
            ' ID is copied from t_id whether or not it is empty, so Save later sends whatever t_id
            ' held.
            ID = t_id.Text
            If t_id.Text.Length > 0 Then
                ' Infoview receives a filter fragment that begins with "and". Only the first
                ' returned row is read.
                dt = FeeDB.Infoview("*", "and id =" & ID, "")
                With dt.Rows(0)
                    Me.T_AccountNo.Text = .Item("帐单编号")
                    B_FeeType.Text = .Item("费用类型")
                    B_FeeObject.Text = .Item("费用对象")
                    T_billno.Text = .Item("委托号")
                    ' Receivable is chosen only when payable is 0 and receivable is positive. For
                    ' example, 应付 0 with 应收 150 shows 应收 150, while both 0 shows 应付 0.
                    If (.Item("应付") = 0) And (.Item("应收") > 0) Then
                        C_IO.Text = "应收"
                        T_money.Text = .Item("应收")
                    Else
                        C_IO.Text = "应付"
                        T_money.Text = .Item("应付")
                    End If
                    m_memo.Text = .Item("备注")
                End With
            Else
                ' A new record's account number is "Z" followed by the next code that AdminCodeDB
                ' hands out for AccountNo.
                Me.T_AccountNo.Text = "Z" & AdminCodeDB.GetCode("AccountNo")
                Me.B_FeeObject.Text = Me.FeeObject
            End If
            dt.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ClearControl(GroupBox1)
    End Sub

    Private Sub B_FeeType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_FeeType.Click
        Try
            ' The inherited tb field is pointed at this editor before the lookup opens. The
            ' fee-object picker below does the same with its own editor.
            tb = Me.B_FeeType
            Dim obj As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTFeeTypeInfo, "FeeType", "viewFeeType", "StorageCommonA.FormFeeType", "1", "", 1, 2, "费用类型")
            obj.a = Me
            obj.ShowDialog()
            obj.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_FeeObject_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_FeeObject.ButtonClick
        Try
            tb = Me.B_FeeObject
            Dim obj As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTCustomerInfo, "Customer", "viewCustomer", "StorageCommonA.FormAddCustomer", "2", "", 4, 3, "货主")
            obj.a = Me
            obj.ShowDialog()
            obj.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
End Class
