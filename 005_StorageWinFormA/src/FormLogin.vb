''' <summary>
''' Checks the typed username and password against the user table, then enforces a trial limit of
''' 100 uses or 30 days read from the first LoginInfo row. On success the matched user row, names
''' and remaining trial allowance go into the shared PublicInfo fields and the form closes itself.
''' On any failure it shows a message and stays open, and exceptions are caught and shown as
''' messages.
''' </summary>
Public Class FormLogin

    Inherits StorageCommonA.FormCss

    Private dt As New DataTable

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click
        Try
            Dim UserInfoDb As New StorageDataAccessA.UserDB
            Dim LoginInfoDb As New StorageDataAccessA.LoginInfoDB
            Dim dt2 As New DataTable
            Dim username, password As String
            If Trim(T_username.Text) = "" Then
                MsgBox("   请输入用户名")
            ElseIf Trim(T_password.Text) = "" Then
                MsgBox("    请输入密码")
            Else
                username = T_username.Text
                password = T_password.Text
                ' Single quotes are doubled before the input goes inside the quoted SQL literals;
                ' a row comes back only when both fields match.
                dt = UserInfoDb.Infoview("*", "and [username]='" & Replace(username, "'", "''") & "' and [password]='" & Replace(password, "'", "''") & "'", "")
                If dt.Rows.Count = 0 Then           '用户名、密码正确与否
                    MsgBox("     密码错误")
                    T_password.Text = ""
                    Exit Sub
                End If
                dt2 = LoginInfoDb.Infoview("UseTime,Number", "", "")
                Dim NewTime As Date = Now
                ' Only the first row is read, so an empty LoginInfo table throws here and ends in
                ' the catch message.
                Dim OldTime As Date = dt2.Rows(0).Item(0)
                Dim UseNum As Integer = dt2.Rows(0).Item(1)
                ' A use count of 0 resets the start time to now, so the 30-day window begins at
                ' the first login.
                If UseNum = 0 Then
                    Dim sqlstr As String
                    sqlstr = "update  [LoginInfo] set [Usetime]='" & NewTime & "'where  isdel=0"
                    LoginInfoDb.Update(sqlstr)
                End If
                Dim UseDay As Integer
                ' Counts day boundaries crossed, so 31 days gives 31 and blocks login, while
                ' exactly 100 uses is still allowed.
                UseDay = DateDiff(DateInterval.Day, OldTime, NewTime)
                If UseNum > 100 Or UseDay > 30 Then   '试用期是否到期
                    MsgBox("试用期已到，请联系客服")
                    Exit Sub
                End If
                LoginInfoDb.add(UseNum)
                StorageCommonA.PublicInfo.UserDt = dt
                StorageCommonA.PublicInfo.username = StorageCommonA.PublicInfo.UserDt.Rows(0).Item("username")
                StorageCommonA.PublicInfo.realname = StorageCommonA.PublicInfo.UserDt.Rows(0).Item("name")
                Login = True
                ' Overwrites the username taken from the matched row with the text as typed.
                StorageCommonA.PublicInfo.username = T_username.Text
                ' Example: UseDay 12 leaves 18 days; UseNum 40 leaves 60 uses.
                StorageCommonA.PublicInfo.UseDay = 30 - UseDay
                StorageCommonA.PublicInfo.UseNum = 100 - UseNum
                dt.Dispose()
                dt2.Dispose()
                Me.Close()
                Me.Dispose()
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub B_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Cancel.Click
        Me.Close()
    End Sub

End Class
