Imports StorageCommonA.FormExcel
Imports StorageCommonA
''' <summary>
''' Builds a filter condition from the search fields on this dialog and passes it to
''' FormOutAttemper.search when flag is 1, then closes and disposes the dialog. Each filled field
''' adds one clause that starts with " and ", so the result is meant to follow an existing
''' condition. The person and customer buttons set tb to the editor that should get the value, then
''' open a StorageCommonA.Base lookup modally with this form assigned to its a member. Clear empties
''' the editors in GroupBox1.
''' </summary>
Public Class FormOutAttemperSearch
    Inherits FormCss

#Region " Windows 窗体设计器生成的代码 "

    ''' <summary>
    ''' The form that receives the built condition; callers replace it with their open instance,
    ''' otherwise search runs on this freshly created one.
    ''' </summary>
    Friend FormOutAttemper As New FormOutAttemper
    ''' <summary>
    ''' Chooses where the condition goes; only 1 calls search, and any other value just closes the
    ''' dialog.
    ''' </summary>
    Friend flag As Integer

    Public Sub New()
        MyBase.New()

        'Windows 窗体设计器所必需的
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub


#End Region
    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        ' Stays empty when no field is filled; each filter appends " and <column> ...".
        Dim queryString As String = ""
        '查询条件
        Dim mdl As New StorageDataAccessA.OrderDB
        ' Single quotes are doubled and a trailing % makes a prefix match, e.g. AB'1 becomes LIKE
        ' 'AB''1%'.
        If T_OrderNo.Text <> "" Then queryString = queryString & " and 订单编号 LIKE '" & Replace(T_OrderNo.Text, "'", "''") & "%'"
        If T_billno.Text <> "" Then queryString = queryString & " and 委托号 LIKE '" & Replace(T_billno.Text, "'", "''") & "%'"
        ' Pick number is matched exactly, not by prefix.
        If T_SortNo.Text <> "" Then queryString = queryString & " and 拣货单号 = '" & Replace(T_SortNo.Text, "'", "''") & "' "
        ' The customer text is split with StrOp.LeftStr for the code and StrOp.RightStr for the
        ' name; quotes here become a full-width mark instead of being doubled.
        If B_Customer.Text <> "" Then queryString = queryString & " and 货主编号 LIKE '" & Replace(StrOp.LeftStr(B_Customer.Text), "'", "‘") & "%'"
        If B_Customer.Text <> "" Then queryString = queryString & " and 货主名称 LIKE '" & Replace(StrOp.RightStr(B_Customer.Text), "'", "‘") & "%'"
        If t_InPerson.Text <> "" Then queryString = queryString & " and 入库人 LIKE '" & Replace(t_InPerson.Text, "'", "''") & "%'"
        If t_InNo.Text <> "" Then queryString = queryString & " and 入库号 LIKE '" & Replace(t_InNo.Text, "'", "''") & "%'"
        If C_Inflag.Text <> "" Then queryString = queryString & " and 入库状态 LIKE '" & StrOp.LeftStr(C_Inflag.Text) & "%'"
        If t_MovePerson.Text <> "" Then queryString = queryString & " and 移库人 LIKE '" & Replace(t_MovePerson.Text, "'", "''") & "%'"
        If t_MoveNo.Text <> "" Then queryString = queryString & " and 移库号 LIKE '" & Replace(t_MoveNo.Text, "'", "''") & "%'"
        If C_MoveFlag.Text <> "" Then queryString = queryString & " and 移库状态 LIKE '" & StrOp.LeftStr(C_MoveFlag.Text) & "%'"
        ' Date and time are joined with a space, so a blank time leaves just the date and a
        ' trailing space.
        Dim inStart As String = InDate1.Text + " " + InTime1.Text
        Dim inEnd As String = InDate2.Text + " " + InTime2.Text
        Dim moveStart As String = MoveDate1.Text + " " + MoveTime1.Text
        Dim moveEnd As String = MoveDate2.Text + " " + MoveTime2.Text
        ' The range only applies when a start date is set; the # marks delimit date literals and
        ' between includes both ends.
        If InDate1.Text <> "" Then
            If InDate2.Text = "" Then
                ' A blank end date means up to the current moment, with Now converted to a string.
                inEnd = Now
            End If
            queryString = queryString & " and 入库时间 between #" + inStart + "# and #" & inEnd & "#"
        End If
        If MoveDate1.Text <> "" Then
            If MoveDate2.Text = "" Then
                moveEnd = Now
            End If
            queryString = queryString & " and 移库时间 between #" + moveStart + "# and #" & moveEnd & "#"
        End If

        Select Case flag
            Case 1
                FormOutAttemper.search(queryString)
        End Select
        ' The dialog closes whatever flag is, so it cannot be reused after a search.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ClearControl(GroupBox1)
    End Sub

    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub t_InPerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles t_InPerson.ButtonClick
        Try
            ' tb must point at the target editor before the lookup opens so the picked user lands
            ' in the right box.
            tb = t_InPerson
            Dim frmAddUI As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "货主")

            frmAddUI.a = Me
            frmAddUI.ShowDialog()
            frmAddUI.Dispose()
        Catch ex As Exception
            ' Err.Description carries the message of the exception just caught.
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub t_MovePerson_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles t_MovePerson.ButtonClick
        Try
            tb = t_MovePerson
            Dim frmAddUI As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "货主")

            frmAddUI.a = Me
            frmAddUI.ShowDialog()
            frmAddUI.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub


    Private Sub B_Customer_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Customer.ButtonClick
        Try
            ' Same pattern as the person lookups, but with customer data and different column
            ' arguments.
            tb = B_Customer
            Dim frmAddCustomer As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTCustomerInfo, "Customer", "viewCustomer", "StorageCommonA.FormAddCustomer", "1", "2", 3, 4, "货主")

            frmAddCustomer.a = Me
            frmAddCustomer.ShowDialog()
            frmAddCustomer.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
