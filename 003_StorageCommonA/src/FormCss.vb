' Styles a form's input editors and sets up keyboard navigation. On load, FormCss walks the
' control tree recursively and attaches hover and focus handlers that tint a control MistyRose and
' restore it to white. It also attaches an Enter handler that sends Tab. The shared ClearControl
' walks any container the same way and resets editor text to per-type defaults. Type checks use
' TypeName, so only controls whose runtime class name matches exactly are affected.
Imports StorageBusniessFacadeA
Imports StorageDataAccessA
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Partial Public Class FormCss
    Inherits System.Windows.Forms.Form

    Public ID As String

    Public Sub New()
        MyBase.New()
        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
        '在 InitializeComponent() 调用之后添加任何初始化
    End Sub

    Private Sub FormCss_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load fires after InitializeComponent, so the whole child tree already exists when it is
        ' walked.
        FormCss(Me)

    End Sub
    Private Sub mousehover1(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(sender, System.Windows.Forms.Control).BackColor = System.Drawing.Color.MistyRose
    End Sub
    Private Sub MouseLeave1(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(sender, System.Windows.Forms.Control).BackColor = System.Drawing.Color.White
    End Sub

    Private Sub lostfocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(sender, System.Windows.Forms.Control).BackColor = System.Drawing.Color.White
    End Sub

    Private Sub gotfocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(sender, System.Windows.Forms.Control).BackColor = System.Drawing.Color.MistyRose
    End Sub

    Public Sub FormCss(ByVal w As System.Windows.Forms.Control)
        Dim s As System.Windows.Forms.Control
        For Each s In w.Controls
            ' Only these editor class names get handlers; every other control is skipped but is
            ' still searched for children below.
            If TypeName(s) = "TextEdit" Or TypeName(s) = "MemoEdit" Or TypeName(s) = "LookUpEdit" Or TypeName(s) = "ButtonEdit" Or TypeName(s) = "CalcEdit" Or TypeName(s) = "TimeEdit" Or TypeName(s) = "DateEdit" Or TypeName(s) = "ComboBoxEdit" Or TypeName(s) = "TextBox" Then
                ' Drop-down, calculator, lookup and date editors get no hover tint, only the focus
                ' tint.
                If Not TypeName(s) = "CalcEdit" And Not TypeName(s) = "ComboBoxEdit" And Not TypeName(s) = "LookUpEdit" And Not TypeName(s) = "DateEdit" Then
                    AddHandler s.MouseHover, AddressOf Me.mousehover1
                    AddHandler s.MouseLeave, AddressOf Me.MouseLeave1
                End If
                AddHandler s.GotFocus, AddressOf Me.gotfocus1
                AddHandler s.LostFocus, AddressOf Me.lostfocus1
                ' MemoEdit keeps Enter for itself, so only single-line editors turn Enter into
                ' Tab.
                If TypeName(s) <> "MemoEdit" Then
                    AddHandler s.KeyDown, AddressOf Me.keydown1
                End If
            End If
            If s.Controls.Count > 0 Then
                FormCss(s)
            End If

        Next
    End Sub
    Private Sub keydown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim s As System.Windows.Forms.Control
        s = CType(sender, System.Windows.Forms.Control)
        ' Sending Tab moves focus to the next control in tab order.
        If e.KeyCode = System.Windows.Forms.Keys.Return Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
        End If
    End Sub

    ''' <summary>
    ''' Recurses like FormCss. Text editors become empty, CalcEdit becomes "0", SpinEdit "1" and
    ''' TimeEdit "00:00:00", while LookUpEdit and unlisted types keep their values.
    ''' </summary>
    Public Shared Sub ClearControl(ByVal w As System.Windows.Forms.Control)
        Dim s As System.Windows.Forms.Control
        For Each s In w.Controls
            If TypeName(s) = "TextEdit" Or TypeName(s) = "MemoEdit" Or TypeName(s) = "ButtonEdit" Or TypeName(s) = "DateEdit" Or TypeName(s) = "ComboBoxEdit" Or TypeName(s) = "TextBox" Then
                s.Text = ""
            End If

            If TypeName(s) = "CalcEdit" Then
                s.Text = "0"
            End If

            If TypeName(s) = "SpinEdit" Then
                s.Text = "1"
            End If

            If TypeName(s) = "TimeEdit" Then
                s.Text = "00:00:00"
            End If
            If s.Controls.Count > 0 Then
                ClearControl(s)
            End If
        Next
    End Sub

End Class
