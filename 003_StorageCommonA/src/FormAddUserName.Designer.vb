Partial Class FormAddUserName
    Inherits FormCss

#Region " Windows 窗体设计器生成的代码 "

    '窗体重写 dispose 以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents b_return As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents T_UserName As System.Windows.Forms.TextBox
    Friend WithEvents T_PassWord As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.T_PassWord = New System.Windows.Forms.TextBox
        Me.T_UserName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.b_return = New DevExpress.XtraEditors.SimpleButton
        Me.B_Save = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_PassWord)
        Me.GroupBox1.Controls.Add(Me.T_UserName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(192, 64)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        '
        'T_PassWord
        '
        Me.T_PassWord.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_PassWord.Location = New System.Drawing.Point(64, 34)
        Me.T_PassWord.Name = "T_PassWord"
        Me.T_PassWord.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.T_PassWord.TabIndex = 21
        Me.T_PassWord.Text = ""
        '
        'T_UserName
        '
        Me.T_UserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_UserName.Location = New System.Drawing.Point(64, 12)
        Me.T_UserName.Name = "T_UserName"
        Me.T_UserName.TabIndex = 20
        Me.T_UserName.Text = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(4, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 12)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "初始密码："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 12)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "新用户名："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.b_return)
        Me.GroupBox2.Controls.Add(Me.B_Save)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(192, 38)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        '
        'b_return
        '
        Me.b_return.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_return.Appearance.Options.UseForeColor = True
        Me.b_return.Location = New System.Drawing.Point(96, 10)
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
        Me.B_Save.Location = New System.Drawing.Point(40, 10)
        Me.B_Save.LookAndFeel.SkinName = "Money Twins"
        Me.B_Save.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Save.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Save.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(48, 23)
        Me.B_Save.TabIndex = 22
        Me.B_Save.Text = "确定"
        '
        'FormAddUserName
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(208, 103)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormAddUserName"
        Me.Text = "增加用户名"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
