' Stand-in for DevExpress.XtraEditors.Controls: the editor buttons (EditorButton, its kinds and the
' collection the designers fill with AddRange), the ButtonClick arguments, the combo item list and
' the style enums the designers set.
Namespace XtraEditors.Controls

    Public Enum ButtonPredefines
        Ellipsis
        Combo
        Down
    End Enum

    Public Enum BorderStyles
        [Default]
        Simple
    End Enum

    ' Standard: the text can be typed. DisableTextEditor and HideTextEditor: it cannot; the value is
    ' picked with the editor's buttons or set by code.
    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Class EditorButton
        Public Property Kind As ButtonPredefines

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    ' Each button added appears at the right end of the owning editor.
    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Private ReadOnly owner As ButtonEdit

        Friend Sub New(ByVal owner As ButtonEdit)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal buttons() As EditorButton)
            Dim b As EditorButton
            For Each b In buttons
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As EditorButton)
            MyBase.InsertItem(index, item)
            owner.AddButtonBox(item)
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits System.EventArgs
        Private ReadOnly _button As EditorButton

        Public Sub New(ByVal button As EditorButton)
            _button = button
        End Sub

        Public ReadOnly Property Button() As EditorButton
            Get
                Return _button
            End Get
        End Property
    End Class

    ' The items a ComboBoxEdit offers in its drop-down list.
    Public Class ComboBoxItemCollection
        Inherits System.Collections.ArrayList
    End Class

End Namespace
