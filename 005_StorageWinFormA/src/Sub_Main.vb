''' <summary>
''' Shows the login dialog, then opens the main form only if the public Login flag is True
''' afterward.
''' </summary>
Module Sub_Main
    Public Login As Boolean
    <STAThread()> _
    Public Sub main()
        Dim LoginForm As New FormLogin()
        LoginForm.ShowDialog()
        If Login = True Then
            Dim fmMain As New FormMain()
            fmMain.ShowDialog()
        End If
    End Sub
End Module
