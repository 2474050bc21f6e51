<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAddDay
    Inherits FormCss

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows Form 设计器所必需的
    '可以使用 Windows Form 设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.t_id = New System.Windows.Forms.Label
        Me.t_RateDayNo = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.T_Rate = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.T_End = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.T_First = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Save = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_Rate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_End.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_First.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.t_id)
        Me.GroupBox1.Controls.Add(Me.t_RateDayNo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.T_Rate)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.T_End)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.T_First)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 66)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        't_id
        '
        Me.t_id.Location = New System.Drawing.Point(208, 16)
        Me.t_id.Name = "t_id"
        Me.t_id.Size = New System.Drawing.Size(8, 8)
        Me.t_id.TabIndex = 196
        Me.t_id.Visible = False
        '
        't_RateDayNo
        '
        Me.t_RateDayNo.Location = New System.Drawing.Point(93, 14)
        Me.t_RateDayNo.Name = "t_RateDayNo"
        Me.t_RateDayNo.Size = New System.Drawing.Size(81, 12)
        Me.t_RateDayNo.TabIndex = 195
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(184, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 194
        Me.Label4.Text = "费率："
        '
        'T_Rate
        '
        Me.T_Rate.EditValue = ""
        Me.T_Rate.Location = New System.Drawing.Point(226, 33)
        Me.T_Rate.Name = "T_Rate"
        Me.T_Rate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Rate.Size = New System.Drawing.Size(80, 21)
        Me.T_Rate.TabIndex = 193
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(165, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 16)
        Me.Label3.TabIndex = 192
        Me.Label3.Text = "天"
        '
        'T_End
        '
        Me.T_End.EditValue = ""
        Me.T_End.Location = New System.Drawing.Point(122, 34)
        Me.T_End.Name = "T_End"
        Me.T_End.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_End.Size = New System.Drawing.Size(41, 21)
        Me.T_End.TabIndex = 191
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(81, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 16)
        Me.Label2.TabIndex = 190
        Me.Label2.Text = "天到第"
        '
        'T_First
        '
        Me.T_First.EditValue = ""
        Me.T_First.Location = New System.Drawing.Point(39, 34)
        Me.T_First.Name = "T_First"
        Me.T_First.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_First.Size = New System.Drawing.Size(41, 21)
        Me.T_First.TabIndex = 189
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 188
        Me.Label1.Text = "从第"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(6, 15)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(95, 16)
        Me.Label38.TabIndex = 186
        Me.Label38.Text = "计天费率编号："
        '
        'TextEdit3
        '
        Me.TextEdit3.Location = New System.Drawing.Point(240, 32)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Size = New System.Drawing.Size(32, 23)
        Me.TextEdit3.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Save)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 59)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(312, 40)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(160, 11)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(64, 23)
        Me.B_Exit.TabIndex = 190
        Me.B_Exit.Text = "退出"
        '
        'B_Save
        '
        Me.B_Save.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Save.Appearance.Options.UseForeColor = True
        Me.B_Save.Location = New System.Drawing.Point(89, 11)
        Me.B_Save.LookAndFeel.SkinName = "Money Twins"
        Me.B_Save.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Save.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Save.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(64, 23)
        Me.B_Save.TabIndex = 189
        Me.B_Save.Text = "保存"
        '
        'FormAddDay
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(317, 99)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormAddDay"
        Me.Text = "区间设置"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_Rate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_End.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_First.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_First As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_End As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Rate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t_RateDayNo As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents t_id As System.Windows.Forms.Label
End Class
