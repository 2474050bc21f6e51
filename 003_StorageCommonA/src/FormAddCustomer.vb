' Lets the user enter or edit one customer record. On load, a non-empty ID puts the form in edit
' mode and fills the fields from the stored row; otherwise a new code starting with C is
' generated. The confirm button gathers the fields, checks that the three rates are numeric, and
' passes everything to the save call before closing. Reset clears the group box, and the rate-day
' button opens a picker dialog.
Imports StorageDataAccessA
Imports StorageBusniessFacadeA
Imports DBOP

Public Class FormAddCustomer
    Inherits StorageCommonA.FormCss

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub

    Dim bf As New CustomerBF
    Dim dt As New DataTable
    Dim da As New CustomerDB

#Region "按钮事件"
    Private Sub B_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Cancel.Click
        Me.Close()
    End Sub

    Private Sub B_reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_reset.Click
        ' Reset is limited to the controls passed in, GroupBox1.
        ClearControl(Me.GroupBox1)
    End Sub

    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click
        Dim id, CompanyCode, Company_Name, tel, mobile, person, address, _
            state, memo, RateDay As String
        Dim RateT, RateV, RateW As Double
        id = Me.t_id.Text
        CompanyCode = Me.T_CompanyCode.Text
        Company_Name = Me.T_CompanyName.Text
        state = Me.t_state.Text
        person = Me.t_Person.Text '联系人
        address = Me.T_address.Text
        ' An empty or non-numeric rate makes CDbl throw; the message is shown and nothing is
        ' saved.
        Try
            RateW = CDbl(Me.T_RateW.Text)
            RateV = CDbl(Me.T_RateV.Text)
            RateT = CDbl(Me.T_RateT.Text)
        Catch ex As Exception
            MsgBox(Err.Description)
            Exit Sub
        End Try
        RateDay = Me.B_RateDay.Text
        tel = Me.T_tel.Text
        mobile = Me.T_mobile.Text
        memo = Me.T_memo.Text
        ' Rates go back as strings after the numeric round trip, so a typed 1.50 is saved as 1.5.
        ' The arguments are positional and follow the order of the save method's parameters.
        bf.save(id, CompanyCode, Company_Name, CStr(RateW), CStr(RateV), CStr(RateT), RateDay, person, tel, mobile, address, memo, state)
        MsgBox("保存成功")
        Me.Close()

    End Sub

    Private Sub FormAddCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.t_id.Text = ID '在其他窗体里面设置,再回到自己的窗体，根据ID的变化，确定是添加还是修改
            Dim str As String = Me.t_id.Text
            If Me.t_id.Text.Length > 0 Then
                ' CLng rejects a non-numeric ID before it reaches the filter text, so ID 12 gives
                ' the condition "and id =12". A missing row makes Rows(0) throw, which the Catch
                ' below reports.
                dt = da.Infoview("*", "and id =" & CLng(str).ToString(), "")
                With dt.Rows(0)
                    Me.T_CompanyCode.Text = .Item("CompanyCode")
                    Me.T_CompanyName.Text = .Item("CompanyName")
                    Me.T_RateW.Text = .Item("RateW")
                    Me.T_RateV.Text = .Item("RateV")
                    Me.T_RateT.Text = .Item("RateT")
                    Me.B_RateDay.Text = .Item("RateDay")
                    Me.t_Person.Text = .Item("person")
                    Me.T_tel.Text = .Item("tel")
                    Me.T_mobile.Text = .Item("mobile")
                    Me.T_address.Text = .Item("address")
                    Me.t_state.Text = .Item("state")
                    Me.T_memo.Text = .Item("memo")
                End With
            End If
            If Me.t_id.Text.Length = 0 Then
                ' Only a new record gets a generated code; edit mode keeps the stored CompanyCode.
                Me.T_CompanyCode.Text = "C" & da.add
                ID = ""
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub B_RateDay_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles B_RateDay.ButtonClick
        Try
            ' Both tb and the dialog's a are set before ShowDialog blocks, so the dialog can reach
            ' this form and its rate-day box.
            tb = Me.B_RateDay
            Dim base As New Base(PublicInfo.DTRateDayInfo, "RateDay", "viewRateDay", "StorageCommonA.FormRateDay", "1", "", 3, 4, "天数计费费率")
            base.a = Me
            base.ShowDialog()
            ' Dispose runs only after the modal dialog has closed.
            base.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

#End Region
End Class
