<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLogin
    Inherits StorageCommonA.FormCss

    'Form 重写 Dispose，以清理组件列表。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents T_password As System.Windows.Forms.TextBox
    Friend WithEvents T_username As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Enter As DevExpress.XtraEditors.SimpleButton

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.T_password = New System.Windows.Forms.TextBox
        Me.T_username = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.时间控件 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_Cancel = New DevExpress.XtraEditors.SimpleButton
        Me.B_Enter = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("楷体_GB2312", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "仓  储  E  管  通"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_password)
        Me.GroupBox1.Controls.Add(Me.T_username)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 88)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "用户登录"
        '
        'T_password
        '
        Me.T_password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_password.Location = New System.Drawing.Point(104, 48)
        Me.T_password.Name = "T_password"
        Me.T_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.T_password.TabIndex = 102
        Me.T_password.Text = ""
        '
        'T_username
        '
        Me.T_username.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_username.Location = New System.Drawing.Point(104, 24)
        Me.T_username.Name = "T_username"
        Me.T_username.TabIndex = 101
        Me.T_username.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 16)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "密  码："
        '
        '时间控件
        '
        Me.时间控件.Location = New System.Drawing.Point(40, 32)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(58, 16)
        Me.时间控件.TabIndex = 99
        Me.时间控件.Text = "用户名："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_Cancel)
        Me.GroupBox2.Controls.Add(Me.B_Enter)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 139)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 48)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        '
        'B_Cancel
        '
        Me.B_Cancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Cancel.Appearance.Options.UseForeColor = True
        Me.B_Cancel.Location = New System.Drawing.Point(136, 16)
        Me.B_Cancel.LookAndFeel.SkinName = "Money Twins"
        Me.B_Cancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Cancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Cancel.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Cancel.Name = "B_Cancel"
        Me.B_Cancel.Size = New System.Drawing.Size(56, 23)
        Me.B_Cancel.TabIndex = 104
        Me.B_Cancel.Text = "取消"
        '
        'B_Enter
        '
        Me.B_Enter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Enter.Appearance.Options.UseForeColor = True
        Me.B_Enter.Location = New System.Drawing.Point(56, 16)
        Me.B_Enter.LookAndFeel.SkinName = "Money Twins"
        Me.B_Enter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Enter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Enter.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Enter.Name = "B_Enter"
        Me.B_Enter.Size = New System.Drawing.Size(56, 23)
        Me.B_Enter.TabIndex = 103
        Me.B_Enter.Text = "确定"
        '
        'FormLogin
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(240, 189)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormLogin"
        Me.ShowInTaskbar = True
        Me.Text = "登录"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
