<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPswEdit
    Inherits StorageCommonA.FormCss

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents t_oldpwd As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents t_cpwd As System.Windows.Forms.TextBox
    Friend WithEvents t_newpwd As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents b_return As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Save As DevExpress.XtraEditors.SimpleButton

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.t_oldpwd = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.t_cpwd = New System.Windows.Forms.TextBox
        Me.t_newpwd = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.时间控件 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.b_return = New DevExpress.XtraEditors.SimpleButton
        Me.B_Save = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        't_oldpwd
        '
        Me.t_oldpwd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_oldpwd.Location = New System.Drawing.Point(70, 11)
        Me.t_oldpwd.Name = "t_oldpwd"
        Me.t_oldpwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.t_oldpwd.TabIndex = 19
        Me.t_oldpwd.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.t_cpwd)
        Me.GroupBox1.Controls.Add(Me.t_newpwd)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(192, 93)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        '
        't_cpwd
        '
        Me.t_cpwd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_cpwd.Location = New System.Drawing.Point(66, 59)
        Me.t_cpwd.Name = "t_cpwd"
        Me.t_cpwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.t_cpwd.TabIndex = 21
        Me.t_cpwd.Text = ""
        '
        't_newpwd
        '
        Me.t_newpwd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_newpwd.Location = New System.Drawing.Point(66, 37)
        Me.t_newpwd.Name = "t_newpwd"
        Me.t_newpwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.t_newpwd.TabIndex = 20
        Me.t_newpwd.Text = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(4, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 12)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "密码确认："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 12)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "新 密 码："
        '
        '时间控件
        '
        Me.时间控件.Location = New System.Drawing.Point(4, 20)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(72, 12)
        Me.时间控件.TabIndex = 17
        Me.时间控件.Text = "原 密 码："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.b_return)
        Me.GroupBox2.Controls.Add(Me.B_Save)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 84)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(192, 38)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        '
        'b_return
        '
        Me.b_return.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_return.Appearance.Options.UseForeColor = True
        Me.b_return.Location = New System.Drawing.Point(104, 10)
        Me.b_return.LookAndFeel.SkinName = "Money Twins"
        Me.b_return.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_return.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_return.LookAndFeel.UseWindowsXPTheme = False
        Me.b_return.Name = "b_return"
        Me.b_return.Size = New System.Drawing.Size(48, 23)
        Me.b_return.TabIndex = 23
        Me.b_return.Text = "退出"
        '
        'B_Save
        '
        Me.B_Save.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Save.Appearance.Options.UseForeColor = True
        Me.B_Save.Location = New System.Drawing.Point(51, 10)
        Me.B_Save.LookAndFeel.SkinName = "Money Twins"
        Me.B_Save.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Save.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Save.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(48, 23)
        Me.B_Save.TabIndex = 22
        Me.B_Save.Text = "确定"
        '
        'FormPswEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(200, 128)
        Me.Controls.Add(Me.t_oldpwd)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormPswEdit"
        Me.Text = "修改密码"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
