''' <summary>
''' Stock statistics form. It holds only its designer layout and loads no data.
''' </summary>
Public Class FormStorageStat

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

End Class
