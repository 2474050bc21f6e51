Imports StorageWinFormA

' Logs in through the program's own FormLogin, as Sub_Main does.
Public Class Session
    Public Shared Function LogIn(Optional ByVal user As String = "admin", Optional ByVal password As String = "admin") As List(Of String)
        Sub_Main.Login = False
        Using boxes As New Dialogs, form As New FormLogin
            form.Show()
            form.T_username.Text = user
            form.T_password.Text = password
            form.B_Enter.PerformClick()
            Return boxes.Texts
        End Using
    End Function

    ' A fresh database with the administrator logged in and the main window's start-up work done.
    Public Shared Sub Start()
        TestDb.Fresh()
        LogIn()
        Using boxes As New Dialogs, main As New FormMain
            main.Show()
            Application.DoEvents()
            main.Close()
        End Using
    End Sub
End Class
