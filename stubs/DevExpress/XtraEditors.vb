' Stand-in for DevExpress.XtraEditors: the editors the forms use, built on the WinForms TextBox and
' Button so they really edit. The class names are DevExpress's, because FormCss and BasicForm pick
' editors by TypeName. Every editor is the TextBox itself, so GotFocus, LostFocus, KeyDown and
' MouseHover handlers added from outside fire on it; its buttons are small child controls that do
' not take the focus.
' - TextEdit: Text; EditValue (set: Nothing gives ""); EditValueChanged on every text change;
'   Properties.ReadOnly; Properties.Mask.MaskType Numeric takes only digits, the decimal separator
'   and "-". MemoEdit: several lines, Enter starts a new line.
' - ButtonEdit: one button per Properties.Buttons entry; a click raises ButtonClick (also when
'   read-only). TextEditStyle DisableTextEditor/HideTextEditor: the text cannot be typed.
' - ComboBoxEdit, DateEdit: their button, F4 or Alt+Down, or a click on a text that cannot be typed,
'   open a list of Properties.Items / a month calendar (with 清除 to clear the date); not when
'   Properties.ReadOnly.
' - DateEdit: Text is the date as a short date of the current culture, "" for no date; text set or
'   typed is read as a date when it is set or when the editor is left (not a date: ""). DateTime
'   reads the date (no date: Date.MinValue) and sets it.
' - TimeEdit: Text is HH:mm:ss, "" for no time, read the same way; Time reads and sets it. Up/Down
'   keys or its spin box change the hours, minutes or seconds under the caret.
' - SpinEdit: a number; Up/Down keys or its spin box add or take 1. CalcEdit: a number.
' - SimpleButton: a Button; GroupControl: a GroupBox. LookAndFeel and Appearance are only stored.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace XtraEditors

    Public Class TextEdit
        Inherits System.Windows.Forms.TextBox
        Private ReadOnly _properties As RepositoryItemTextEdit

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            MyBase.New()
            _properties = CreateProperties()
            ' White also when read-only, as the DevExpress editors are.
            BackColor = SystemColors.Window
        End Sub

        Friend Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit(Me)
        End Function

        Public ReadOnly Property Properties() As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue() As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    Text = ""
                Else
                    Text = CStr(value)
                End If
            End Set
        End Property

        Friend Overridable Sub ApplyEditStyle()
            MyBase.ReadOnly = _properties.ReadOnly
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If _properties.Mask.MaskType = Mask.MaskType.Numeric AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) _
                AndAlso e.KeyChar <> "-"c AndAlso e.KeyChar <> Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator(0) Then
                e.Handled = True
            End If
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            MyBase.New()
            Multiline = True
            AcceptsReturn = True
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub
    End Class

    Public Class ButtonEdit
        Inherits TextEdit

        Public Event ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit(Me)
        End Function

        Public Shadows ReadOnly Property Properties() As RepositoryItemButtonEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Friend Overrides Sub ApplyEditStyle()
            MyBase.ReadOnly = Properties.ReadOnly OrElse Properties.TextEditStyle <> TextEditStyles.Standard
        End Sub

        ' Called for each button added to Properties.Buttons.
        Friend Overridable Sub AddButtonBox(ByVal button As EditorButton)
            Controls.Add(New EditorButtonBox(Me, button))
        End Sub

        Friend Overridable Sub ClickButton(ByVal button As EditorButton)
            RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(button))
        End Sub
    End Class

    ' An editor whose button opens a drop-down.
    Public MustInherit Class PopupBaseEdit
        Inherits ButtonEdit

        Protected MustOverride Sub ShowPopup()

        Friend Overrides Sub ClickButton(ByVal button As EditorButton)
            If Not Properties.ReadOnly Then ShowPopup()
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If (e.KeyCode = Keys.F4 OrElse (e.KeyCode = Keys.Down AndAlso e.Alt)) AndAlso Not Properties.ReadOnly Then
                e.Handled = True
                ShowPopup()
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button = MouseButtons.Left AndAlso Properties.TextEditStyle <> TextEditStyles.Standard AndAlso Not Properties.ReadOnly Then ShowPopup()
        End Sub
    End Class

    Public Class ComboBoxEdit
        Inherits PopupBaseEdit
        Private menu As ContextMenuStrip

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemComboBox(Me)
        End Function

        Public Shadows ReadOnly Property Properties() As RepositoryItemComboBox
            Get
                Return CType(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Protected Overrides Sub ShowPopup()
            If menu Is Nothing Then menu = New ContextMenuStrip
            menu.Items.Clear()
            Dim item As Object
            For Each item In Properties.Items
                menu.Items.Add(Convert.ToString(item), Nothing, AddressOf ItemClick)
            Next
            If menu.Items.Count > 0 Then menu.Show(Me, New Point(0, Height))
        End Sub

        Private Sub ItemClick(ByVal sender As Object, ByVal e As EventArgs)
            Text = CType(sender, ToolStripItem).Text
            Focus()
        End Sub
    End Class

    Public Class DateEdit
        Inherits PopupBaseEdit
        Private popup As ContextMenuStrip
        Private calendar As MonthCalendar

        Public Overrides Property Text() As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                Dim d As Date
                If value IsNot Nothing AndAlso Date.TryParse(value, d) Then
                    MyBase.Text = d.ToShortDateString()
                Else
                    MyBase.Text = ""
                End If
            End Set
        End Property

        Public Property DateTime() As Date
            Get
                Dim d As Date
                If Date.TryParse(Text, d) Then Return d
                Return Date.MinValue
            End Get
            Set(ByVal value As Date)
                Text = value.ToShortDateString()
            End Set
        End Property

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            Text = MyBase.Text
        End Sub

        Protected Overrides Sub ShowPopup()
            If popup Is Nothing Then
                calendar = New MonthCalendar
                calendar.MaxSelectionCount = 1
                AddHandler calendar.DateSelected, AddressOf CalendarDateSelected
                popup = New ContextMenuStrip
                popup.Items.Add(New ToolStripControlHost(calendar))
                popup.Items.Add("清除", Nothing, AddressOf ClearClick)
            End If
            If Text <> "" Then calendar.SetDate(DateTime)
            popup.Show(Me, New Point(0, Height))
        End Sub

        Private Sub CalendarDateSelected(ByVal sender As Object, ByVal e As DateRangeEventArgs)
            DateTime = e.Start
            popup.Close()
            Focus()
        End Sub

        Private Sub ClearClick(ByVal sender As Object, ByVal e As EventArgs)
            Text = ""
            Focus()
        End Sub
    End Class

    ' An editor with a spin box in place of its buttons.
    Public MustInherit Class BaseSpinEdit
        Inherits ButtonEdit

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemBaseSpinEdit(Me)
        End Function

        Public Shadows ReadOnly Property Properties() As RepositoryItemBaseSpinEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemBaseSpinEdit)
            End Get
        End Property

        Friend Overrides Sub AddButtonBox(ByVal button As EditorButton)
            If Controls.Count = 0 Then Controls.Add(New EditorButtonBox(Me, Nothing))
        End Sub

        ' delta is +1 or -1.
        Friend Sub SpinBy(ByVal delta As Integer)
            If Not Properties.ReadOnly Then Spin(delta)
        End Sub

        Protected MustOverride Sub Spin(ByVal delta As Integer)

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
                e.Handled = True
                SpinBy(If(e.KeyCode = Keys.Up, 1, -1))
            End If
        End Sub
    End Class

    Public Class TimeEdit
        Inherits BaseSpinEdit

        Public Overrides Property Text() As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                Dim d As Date
                If value IsNot Nothing AndAlso Date.TryParse(value, d) Then
                    MyBase.Text = d.ToString("HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
                Else
                    MyBase.Text = ""
                End If
            End Set
        End Property

        Public Property Time() As Date
            Get
                Dim d As Date
                If Date.TryParse(Text, d) Then Return d
                Return Date.MinValue
            End Get
            Set(ByVal value As Date)
                Text = value.ToString("HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
            End Set
        End Property

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            Text = MyBase.Text
        End Sub

        Protected Overrides Sub Spin(ByVal delta As Integer)
            Dim pos As Integer = SelectionStart
            Dim t As Date = Date.Today.Add(Time.TimeOfDay)
            If pos < 3 Then
                t = t.AddHours(delta)
            ElseIf pos < 6 Then
                t = t.AddMinutes(delta)
            Else
                t = t.AddSeconds(delta)
            End If
            Time = t
            SelectionStart = pos
        End Sub
    End Class

    Public Class SpinEdit
        Inherits BaseSpinEdit

        Public Sub New()
            MyBase.New()
            Properties.Mask.MaskType = Mask.MaskType.Numeric
        End Sub

        Protected Overrides Sub Spin(ByVal delta As Integer)
            Dim n As Decimal
            Decimal.TryParse(Text, n)
            Text = CStr(n + delta)
        End Sub
    End Class

    Public Class CalcEdit
        Inherits ButtonEdit

        Public Sub New()
            MyBase.New()
            Properties.Mask.MaskType = Mask.MaskType.Numeric
        End Sub

        ' No calculator drop-down: the number is typed.
        Friend Overrides Sub AddButtonBox(ByVal button As EditorButton)
        End Sub
    End Class

    Public Class SimpleButton
        Inherits System.Windows.Forms.Button

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class GroupControl
        Inherits System.Windows.Forms.GroupBox
    End Class

    ' One editor button, or the spin box when button is Nothing, drawn at the right end of its
    ' editor.
    Friend Class EditorButtonBox
        Inherits System.Windows.Forms.Control
        Private ReadOnly owner As ButtonEdit
        Private ReadOnly button As EditorButton

        Public Sub New(ByVal owner As ButtonEdit, ByVal button As EditorButton)
            MyBase.New()
            Me.owner = owner
            Me.button = button
            SetStyle(ControlStyles.Selectable, False)
            Dock = DockStyle.Right
            Width = 14
            Cursor = Cursors.Default
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If button Is Nothing Then
                Dim half As Integer = Height \ 2
                ControlPaint.DrawScrollButton(e.Graphics, New Rectangle(0, 0, Width, half), ScrollButton.Up, ButtonState.Normal)
                ControlPaint.DrawScrollButton(e.Graphics, New Rectangle(0, half, Width, Height - half), ScrollButton.Down, ButtonState.Normal)
            ElseIf button.Kind = ButtonPredefines.Ellipsis Then
                ControlPaint.DrawButton(e.Graphics, ClientRectangle, ButtonState.Normal)
                TextRenderer.DrawText(e.Graphics, "...", Font, ClientRectangle, SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Else
                ControlPaint.DrawComboButton(e.Graphics, ClientRectangle, ButtonState.Normal)
            End If
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Button <> MouseButtons.Left Then Return
            If button Is Nothing Then
                CType(owner, BaseSpinEdit).SpinBy(If(e.Y < Height \ 2, 1, -1))
            Else
                owner.ClickButton(button)
            End If
        End Sub
    End Class

End Namespace
