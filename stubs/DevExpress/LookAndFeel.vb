' Stand-in for the DevExpress look-and-feel and appearance settings (DevExpress.LookAndFeel,
' DevExpress.Utils): the designers set skins, styles and colours on the editors; these settings are
' only stored, the controls keep the ordinary WinForms look.
Namespace LookAndFeel

    Public Enum LookAndFeelStyle
        Skin
    End Enum

    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property Style As LookAndFeelStyle
        Public Property UseDefaultLookAndFeel As Boolean
        Public Property UseWindowsXPTheme As Boolean
    End Class

End Namespace

Namespace Utils

    Public Class AppearanceObject
        Public Property BackColor As System.Drawing.Color
        Public Property ForeColor As System.Drawing.Color
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
    End Class

End Namespace
