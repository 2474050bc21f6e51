Partial Public Class FormSearch
    Inherits StorageCommonA.FormCss

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Friend FormAttemper As New FormInAttemper
    Friend FormCheck As New FormInCheck
    ''' <summary>
    ''' Selects which form receives the filter: 0 sends it to FormCheck, 1 to FormAttemper, and any
    ''' other value sends it nowhere.
    ''' </summary>
    Friend i As Integer
    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        ' Every clause starts with " and ", so the caller must append S1 to an existing condition;
        ' if no field is filled, S1 stays empty.
        Dim S1 As String = ""
        If T_OrderNo.Text <> "" Then
            ' Doubled single quotes keep the literal intact, and the trailing % makes this a
            ' prefix match.
            S1 += " and 订单编号 LIKE '" + Replace(T_OrderNo.Text, "'", "''") + "%'"
        End If
        If T_billno.Text <> "" Then
            S1 += " and 委托号 LIKE '" + Replace(T_billno.Text, "'", "''") + "%'"
        End If
        If B_Customer.Text <> "" Then
            ' The customer text is split by LeftStr for the code and RightStr for the name, and
            ' quotes become the full-width ‘ rather than being doubled.
            S1 += " and 货主编号 LIKE '" + Replace(StorageCommonA.StrOp.LeftStr(B_Customer.Text), "'", "‘") + "%'"
        End If
        If B_Customer.Text <> "" Then
            S1 += " and 货主名称 LIKE '" + Replace(StorageCommonA.StrOp.RightStr(B_Customer.Text), "'", "‘") + "%'"
        End If
        If B_Person.Text <> "" Then
            ' The salesperson must match exactly, unlike the prefix matches above.
            S1 += " and 销售人 = '" + Replace(B_Person.Text, "'", "''") + "'"
        End If
        ' Date and time are joined with a space and later wrapped in # delimiters as date
        ' literals.
        Dim Rdatebegin As String = RInDate1.Text + " " + RInTime1.Text
        Dim Rdateend As String = RInDate2.Text + " " + RInTime2.Text
        Dim datebegin As String = InDate1.Text + " " + InTime1.Text
        Dim dateend As String = InDate2.Text + " " + InTime2.Text
        If RInDate1.Text <> "" Then
            ' With no end date, the end becomes the current moment and the end time box is
            ' ignored.
            If RInDate2.Text = "" Then Rdateend = Now()
            S1 += " and 预计入库时间 between #" + Rdatebegin + "# and #" + Rdateend + "#"
        End If
        If InDate1.Text <> "" Then
            If InDate2.Text = "" Then dateend = Now()
            S1 += " and 录入时间 between #" + datebegin + "# and #" + dateend + "#"
        End If
        If i = 0 Then FormCheck.search(S1)
        If i = 1 Then FormAttemper.search(S1)
        ' The form closes once the filter is dispatched.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        ClearControl(GroupBox1)
    End Sub


    Private Sub B_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Exit.Click
        Me.Close()
    End Sub

    Private Sub B_Customer_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Customer.ButtonClick
        Try
            ' The editor is stored in tb and the form is passed as a before the modal dialog
            ' opens.
            tb = B_Customer
            Dim frmBase As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTCustomerInfo, "Customer", "viewCustomer", "StorageCommonA.FormAddCustomer", "1", "2", 3, 4, "货主")
            frmBase.a = Me
            frmBase.ShowDialog()
            frmBase.Dispose()
        Catch stre As Exception
            ' The message comes from Err.Description rather than from stre.
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub B_Person_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_Person.ButtonClick
        Try
            tb = B_Person
            Dim frmBase As New StorageCommonA.Base(StorageCommonA.PublicInfo.DTUserInfo, "UserInfo", "viewUser", "StorageCommonA.FormAddUser", "2", "", 3, 4, "用户")
            frmBase.a = Me
            frmBase.ShowDialog()
            frmBase.Dispose()
        Catch stre As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
End Class
