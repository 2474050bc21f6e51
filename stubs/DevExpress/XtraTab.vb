' Stand-in for DevExpress.XtraTab: XtraTabControl is a WinForms TabControl (TabPages,
' SelectedTabPage), XtraTabPage a TabPage. LookAndFeel and Appearance are only stored; BeginInit and
' EndInit do nothing.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils

Namespace XtraTab

    Public Class XtraTabControl
        Inherits System.Windows.Forms.TabControl
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Shadows ReadOnly Property Appearance As New AppearanceObject

        Public Property SelectedTabPage() As XtraTabPage
            Get
                Return CType(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits System.Windows.Forms.TabPage

        Public ReadOnly Property Appearance As New PageAppearance
    End Class

    ''' <summary>
    ''' Only PageClient here; the DevExpress page appearance also holds the header appearances.
    ''' </summary>
    Public Class PageAppearance
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

End Namespace
