Partial Public Class FormInfoSearch
    Inherits StorageCommonA.FormCss
#Region " Windows 窗体设计器生成的代码 "

#End Region

End Class
