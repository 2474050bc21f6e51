<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAddUser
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Company As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents T_name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_code As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t_state As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents T_memo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_reset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Enter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents t_id As System.Windows.Forms.Label
    Friend WithEvents B_AddUserName As DevExpress.XtraEditors.SimpleButton

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.B_Company = New DevExpress.XtraEditors.ButtonEdit
        Me.T_name = New DevExpress.XtraEditors.TextEdit
        Me.T_code = New DevExpress.XtraEditors.TextEdit
        Me.t_state = New DevExpress.XtraEditors.ComboBoxEdit
        Me.T_memo = New DevExpress.XtraEditors.MemoEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.时间控件 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_AddUserName = New DevExpress.XtraEditors.SimpleButton
        Me.t_id = New System.Windows.Forms.Label
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.B_reset = New DevExpress.XtraEditors.SimpleButton
        Me.B_Cancel = New DevExpress.XtraEditors.SimpleButton
        Me.B_Enter = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.B_Company.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_state.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_memo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.B_Company)
        Me.GroupBox1.Controls.Add(Me.T_name)
        Me.GroupBox1.Controls.Add(Me.T_code)
        Me.GroupBox1.Controls.Add(Me.t_state)
        Me.GroupBox1.Controls.Add(Me.T_memo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(328, 144)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        '
        'B_Company
        '
        Me.B_Company.EditValue = ""
        Me.B_Company.Location = New System.Drawing.Point(64, 32)
        Me.B_Company.Name = "B_Company"
        Me.B_Company.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Company.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_Company.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Company.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Company.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Company.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Company.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_Company.Size = New System.Drawing.Size(252, 21)
        Me.B_Company.TabIndex = 90
        '
        'T_name
        '
        Me.T_name.EditValue = ""
        Me.T_name.Location = New System.Drawing.Point(216, 10)
        Me.T_name.Name = "T_name"
        Me.T_name.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_name.Size = New System.Drawing.Size(100, 21)
        Me.T_name.TabIndex = 24
        '
        'T_code
        '
        Me.T_code.EditValue = ""
        Me.T_code.Enabled = False
        Me.T_code.Location = New System.Drawing.Point(64, 10)
        Me.T_code.Name = "T_code"
        Me.T_code.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_code.Size = New System.Drawing.Size(100, 21)
        Me.T_code.TabIndex = 23
        '
        't_state
        '
        Me.t_state.EditValue = "使用"
        Me.t_state.Location = New System.Drawing.Point(64, 54)
        Me.t_state.Name = "t_state"
        Me.t_state.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_state.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.t_state.Properties.Items.AddRange(New Object() {"使用", "停用"})
        Me.t_state.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_state.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_state.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_state.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_state.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.t_state.Size = New System.Drawing.Size(100, 21)
        Me.t_state.TabIndex = 22
        '
        'T_memo
        '
        Me.T_memo.EditValue = ""
        Me.T_memo.Location = New System.Drawing.Point(64, 76)
        Me.T_memo.Name = "T_memo"
        Me.T_memo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_memo.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_memo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_memo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_memo.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_memo.Size = New System.Drawing.Size(252, 60)
        Me.T_memo.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(4, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "使用状态："
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(4, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "备    注："
        '
        '时间控件
        '
        Me.时间控件.Location = New System.Drawing.Point(4, 14)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(88, 16)
        Me.时间控件.TabIndex = 11
        Me.时间控件.Text = "编    号："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "公    司："
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(176, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "姓名："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_AddUserName)
        Me.GroupBox2.Controls.Add(Me.t_id)
        Me.GroupBox2.Controls.Add(Me.SimpleButton1)
        Me.GroupBox2.Controls.Add(Me.B_reset)
        Me.GroupBox2.Controls.Add(Me.B_Cancel)
        Me.GroupBox2.Controls.Add(Me.B_Enter)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(328, 40)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        '
        'B_AddUserName
        '
        Me.B_AddUserName.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_AddUserName.Appearance.Options.UseForeColor = True
        Me.B_AddUserName.Location = New System.Drawing.Point(64, 10)
        Me.B_AddUserName.LookAndFeel.SkinName = "Money Twins"
        Me.B_AddUserName.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_AddUserName.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_AddUserName.LookAndFeel.UseWindowsXPTheme = False
        Me.B_AddUserName.Name = "B_AddUserName"
        Me.B_AddUserName.Size = New System.Drawing.Size(80, 23)
        Me.B_AddUserName.TabIndex = 27
        Me.B_AddUserName.Text = "新增用户名"
        '
        't_id
        '
        Me.t_id.Location = New System.Drawing.Point(8, 24)
        Me.t_id.Name = "t_id"
        Me.t_id.Size = New System.Drawing.Size(8, 8)
        Me.t_id.TabIndex = 26
        Me.t_id.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(144, 10)
        Me.SimpleButton1.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(72, 23)
        Me.SimpleButton1.TabIndex = 25
        Me.SimpleButton1.Text = "设置权限"
        '
        'B_reset
        '
        Me.B_reset.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_reset.Appearance.Options.UseForeColor = True
        Me.B_reset.Location = New System.Drawing.Point(216, 10)
        Me.B_reset.LookAndFeel.SkinName = "Money Twins"
        Me.B_reset.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_reset.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_reset.LookAndFeel.UseWindowsXPTheme = False
        Me.B_reset.Name = "B_reset"
        Me.B_reset.Size = New System.Drawing.Size(48, 23)
        Me.B_reset.TabIndex = 24
        Me.B_reset.Text = "清除"
        '
        'B_Cancel
        '
        Me.B_Cancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Cancel.Appearance.Options.UseForeColor = True
        Me.B_Cancel.Location = New System.Drawing.Point(264, 10)
        Me.B_Cancel.LookAndFeel.SkinName = "Money Twins"
        Me.B_Cancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Cancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Cancel.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Cancel.Name = "B_Cancel"
        Me.B_Cancel.Size = New System.Drawing.Size(48, 23)
        Me.B_Cancel.TabIndex = 23
        Me.B_Cancel.Text = "退出"
        '
        'B_Enter
        '
        Me.B_Enter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Enter.Appearance.Options.UseForeColor = True
        Me.B_Enter.Location = New System.Drawing.Point(16, 10)
        Me.B_Enter.LookAndFeel.SkinName = "Money Twins"
        Me.B_Enter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Enter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Enter.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Enter.Name = "B_Enter"
        Me.B_Enter.Size = New System.Drawing.Size(48, 23)
        Me.B_Enter.TabIndex = 22
        Me.B_Enter.Text = "保存"
        '
        'FormAddUser
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(344, 189)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormAddUser"
        Me.Text = "用户设置"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.B_Company.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_state.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_memo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
