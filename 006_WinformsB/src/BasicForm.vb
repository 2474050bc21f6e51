''' <summary>
''' Form that gives its text-style editors a shared look and keyboard behaviour, and offers helpers
''' to blank them. On Load it walks the whole control tree and attaches handlers: focus or hover
''' tints an editor MistyRose, leaving resets it to White, and Enter becomes Tab. The clear routines
''' walk the same tree. Controls are picked by their exact runtime class name, so subclasses of
''' these editors are not matched.
''' </summary>
Public Class BasicForm
    Public ID As String
    Public tb As DevExpress.XtraEditors.ButtonEdit
    Public tb1 As DevExpress.XtraEditors.DateEdit

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub

    ''' <summary>
    ''' Wiring happens once, after InitializeComponent has built the controls; controls added later
    ''' get no handlers unless GetAllControl is called on them.
    ''' </summary>
    Private Sub FormCss_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetAllControl(Me)
    End Sub

    Private Sub mousehover1(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim w1 As Control
        w1 = CType(sender, Control)
        w1.BackColor = Color.MistyRose
    End Sub
    Private Sub MouseLeave1(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim w1 As Control
        w1 = CType(sender, Control)
        w1.BackColor = Color.White
    End Sub

    Private Sub lostfocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim w1 As Control
        w1 = CType(sender, Control)
        w1.BackColor = Color.White
    End Sub

    Private Sub gotfocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim w1 As Control
        w1 = CType(sender, Control)
        w1.BackColor = Color.MistyRose
    End Sub

    ''' <summary>
    ''' Recurses depth-first into every child that has controls of its own. AddHandler does not
    ''' check for existing subscriptions, so a second call on the same tree makes each handler run
    ''' twice per event.
    ''' </summary>
    Public Sub GetAllControl(ByVal w As Control)
        Dim w1 As Control
        For Each w1 In w.Controls
            If TypeName(w1) = "TextEdit" Or TypeName(w1) = "LookUpEdit" Or TypeName(w1) = "ButtonEdit" Or TypeName(w1) = "CalcEdit" Or TypeName(w1) = "TimeEdit" Or TypeName(w1) = "DateEdit" Or TypeName(w1) = "ComboBoxEdit" Or TypeName(w1) = "TextBox" Then
                ' Hover tinting skips CalcEdit, ComboBoxEdit, LookUpEdit and DateEdit, so only
                ' TextEdit, ButtonEdit, TimeEdit and TextBox get it.
                If Not (TypeName(w1) = "CalcEdit") And Not (TypeName(w1) = "ComboBoxEdit") And Not (TypeName(w1) = "LookUpEdit") And Not (TypeName(w1) = "DateEdit") Then
                    AddHandler w1.MouseHover, AddressOf mousehover1
                    AddHandler w1.MouseLeave, AddressOf MouseLeave1
                End If
                AddHandler w1.GotFocus, AddressOf gotfocus1
                AddHandler w1.LostFocus, AddressOf lostfocus1
                AddHandler w1.KeyDown, AddressOf keydown1
            End If
            If w1.Controls.Count > 0 Then GetAllControl(w1)
        Next
    End Sub

    Private Sub keydown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim w1 As Control
        w1 = CType(sender, Control)
        ' Enter is sent on as Tab, moving focus to the next control in tab order.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")
        End If

    End Sub
    Public Sub ClearControl(ByVal w As Control)
        Dim w1 As Control
        For Each w1 In w.Controls
            ' LookUpEdit is absent here, so lookups keep their value; numeric and time editors get
            ' empty text, unlike in ClearControl1.
            If TypeName(w1) = "TextBox" Or TypeName(w1) = "TextEdit" Or TypeName(w1) = "MemoEdit" Or TypeName(w1) = "ButtonEdit" Or TypeName(w1) = "CalcEdit" Or TypeName(w1) = "TimeEdit" Or TypeName(w1) = "DateEdit" Or TypeName(w1) = "ComboBoxEdit" Then
                w1.Text = ""
            End If
            If w1.Controls.Count > 0 Then ClearControl(w1)
        Next
    End Sub

    Public Overloads Shared Sub ClearControl1(ByVal w As Control)
        Dim w1 As Control
        For Each w1 In w.Controls
            If TypeName(w1) = "TextEdit" Or TypeName(w1) = "MemoEdit" Or TypeName(w1) = "ButtonEdit" Or TypeName(w1) = "DateEdit" Or TypeName(w1) = "ComboBoxEdit" Then
                w1.Text = ""
            End If
            ' Numeric and time editors get a neutral value instead of empty text: CalcEdit 0,
            ' SpinEdit 1, TimeEdit midnight.
            If TypeName(w1) = "CalcEdit" Then
                w1.Text = "0"
            End If
            If TypeName(w1) = "SpinEdit" Then
                w1.Text = "1"
            End If
            If TypeName(w1) = "TimeEdit" Then
                w1.Text = "00:00:00"
            End If
            If w1.Controls.Count > 0 Then ClearControl1(w1)
        Next
    End Sub
End Class
