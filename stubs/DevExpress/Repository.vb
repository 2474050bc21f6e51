' Stand-in for DevExpress.XtraEditors.Repository and .Mask: the Properties object of each editor.
' ReadOnly and TextEditStyle act on the owning editor at once; Mask.MaskType Numeric lets only
' number keys through; the look-and-feel, border and Ctrl-increment settings are only stored.
' The designers wrap their settings in ISupportInitialize BeginInit/EndInit, which do nothing here.
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls

Namespace XtraEditors.Repository

    Public Class RepositoryItemTextEdit
        Implements System.ComponentModel.ISupportInitialize
        Protected ReadOnly owner As TextEdit
        Private _readOnly As Boolean

        ''' <summary>
        ''' Here each item is created by its editor and bound to it; DevExpress repository items
        ''' also have a public parameterless constructor.
        ''' </summary>
        Friend Sub New(ByVal owner As TextEdit)
            Me.owner = owner
        End Sub

        Public Property BorderStyle As BorderStyles
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property Mask As New Global.DevExpress.XtraEditors.Mask.MaskProperties

        Public Property [ReadOnly]() As Boolean
            Get
                Return _readOnly
            End Get
            Set(ByVal value As Boolean)
                _readOnly = value
                owner.ApplyEditStyle()
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _textEditStyle As TextEditStyles
        Private ReadOnly _buttons As EditorButtonCollection

        Friend Sub New(ByVal owner As ButtonEdit)
            MyBase.New(owner)
            _buttons = New EditorButtonCollection(owner)
        End Sub

        Public ReadOnly Property Buttons() As EditorButtonCollection
            Get
                Return _buttons
            End Get
        End Property

        Public Property TextEditStyle() As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(ByVal value As TextEditStyles)
                _textEditStyle = value
                owner.ApplyEditStyle()
            End Set
        End Property
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Friend Sub New(ByVal owner As ComboBoxEdit)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Items As New ComboBoxItemCollection
    End Class

    Public Class RepositoryItemBaseSpinEdit
        Inherits RepositoryItemButtonEdit

        Friend Sub New(ByVal owner As BaseSpinEdit)
            MyBase.New(owner)
        End Sub

        Public Property UseCtrlIncrement As Boolean
    End Class

End Namespace

Namespace XtraEditors.Mask

    ''' <summary>
    ''' Only two kinds here; the DevExpress enum also has RegEx, DateTime and other kinds.
    ''' </summary>
    Public Enum MaskType
        None
        Numeric
    End Enum

    Public Class MaskProperties
        Public Property MaskType As MaskType
    End Class

End Namespace
