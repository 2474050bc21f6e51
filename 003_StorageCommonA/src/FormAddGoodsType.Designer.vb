<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAddGoodsType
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents t_id As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents T_GoodsType1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_GoodsType2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_TypeNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t_state As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents B_clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents T_LimitsNum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents C_IsProduceDate As System.Windows.Forms.CheckBox
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.C_IsProduceDate = New System.Windows.Forms.CheckBox
        Me.T_LimitsNum = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.t_state = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.T_GoodsType2 = New DevExpress.XtraEditors.TextEdit
        Me.T_GoodsType1 = New DevExpress.XtraEditors.TextEdit
        Me.T_TypeNo = New DevExpress.XtraEditors.TextEdit
        Me.时间控件 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_clear = New DevExpress.XtraEditors.SimpleButton
        Me.t_id = New System.Windows.Forms.Label
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Save = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_LimitsNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_state.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_GoodsType2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_GoodsType1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_TypeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.C_IsProduceDate)
        Me.GroupBox1.Controls.Add(Me.T_LimitsNum)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.t_state)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.T_GoodsType2)
        Me.GroupBox1.Controls.Add(Me.T_GoodsType1)
        Me.GroupBox1.Controls.Add(Me.T_TypeNo)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(336, 80)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "分类"
        '
        'C_IsProduceDate
        '
        Me.C_IsProduceDate.Location = New System.Drawing.Point(179, 53)
        Me.C_IsProduceDate.Name = "C_IsProduceDate"
        Me.C_IsProduceDate.Size = New System.Drawing.Size(141, 24)
        Me.C_IsProduceDate.TabIndex = 228
        Me.C_IsProduceDate.Text = "生产日期是否必填"
        '
        'T_LimitsNum
        '
        Me.T_LimitsNum.EditValue = ""
        Me.T_LimitsNum.Location = New System.Drawing.Point(72, 54)
        Me.T_LimitsNum.Name = "T_LimitsNum"
        Me.T_LimitsNum.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_LimitsNum.Size = New System.Drawing.Size(100, 21)
        Me.T_LimitsNum.TabIndex = 227
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 226
        Me.Label3.Text = "最低库存："
        '
        't_state
        '
        Me.t_state.EditValue = "使用"
        Me.t_state.Location = New System.Drawing.Point(240, 10)
        Me.t_state.Name = "t_state"
        Me.t_state.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_state.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_state.Properties.Items.AddRange(New Object() {"使用", "停用"})
        Me.t_state.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_state.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_state.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_state.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_state.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.t_state.Size = New System.Drawing.Size(88, 21)
        Me.t_state.TabIndex = 225
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(176, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 224
        Me.Label2.Text = "使用状态："
        '
        'T_GoodsType2
        '
        Me.T_GoodsType2.EditValue = ""
        Me.T_GoodsType2.Location = New System.Drawing.Point(240, 32)
        Me.T_GoodsType2.Name = "T_GoodsType2"
        Me.T_GoodsType2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsType2.Size = New System.Drawing.Size(88, 21)
        Me.T_GoodsType2.TabIndex = 221
        '
        'T_GoodsType1
        '
        Me.T_GoodsType1.EditValue = ""
        Me.T_GoodsType1.Location = New System.Drawing.Point(72, 32)
        Me.T_GoodsType1.Name = "T_GoodsType1"
        Me.T_GoodsType1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsType1.Size = New System.Drawing.Size(100, 21)
        Me.T_GoodsType1.TabIndex = 220
        '
        'T_TypeNo
        '
        Me.T_TypeNo.EditValue = ""
        Me.T_TypeNo.Enabled = False
        Me.T_TypeNo.Location = New System.Drawing.Point(72, 10)
        Me.T_TypeNo.Name = "T_TypeNo"
        Me.T_TypeNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_TypeNo.Size = New System.Drawing.Size(100, 21)
        Me.T_TypeNo.TabIndex = 49
        '
        '时间控件
        '
        Me.时间控件.Location = New System.Drawing.Point(8, 14)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(72, 16)
        Me.时间控件.TabIndex = 48
        Me.时间控件.Text = "编    号："
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(176, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "货物小类："
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(8, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "货物大类："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_clear)
        Me.GroupBox2.Controls.Add(Me.t_id)
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Save)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 74)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(336, 34)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        '
        'B_clear
        '
        Me.B_clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_clear.Appearance.Options.UseForeColor = True
        Me.B_clear.Location = New System.Drawing.Point(144, 8)
        Me.B_clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_clear.Name = "B_clear"
        Me.B_clear.Size = New System.Drawing.Size(48, 23)
        Me.B_clear.TabIndex = 26
        Me.B_clear.Text = "清除"
        '
        't_id
        '
        Me.t_id.Location = New System.Drawing.Point(16, 16)
        Me.t_id.Name = "t_id"
        Me.t_id.Size = New System.Drawing.Size(8, 8)
        Me.t_id.TabIndex = 25
        Me.t_id.Visible = False
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(216, 8)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(48, 23)
        Me.B_Exit.TabIndex = 23
        Me.B_Exit.Text = "退出"
        '
        'B_Save
        '
        Me.B_Save.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Save.Appearance.Options.UseForeColor = True
        Me.B_Save.Location = New System.Drawing.Point(72, 8)
        Me.B_Save.LookAndFeel.SkinName = "Money Twins"
        Me.B_Save.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Save.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Save.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(48, 23)
        Me.B_Save.TabIndex = 22
        Me.B_Save.Text = "保存"
        '
        'FormAddGoodsType
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(352, 109)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormAddGoodsType"
        Me.Text = "货物类型"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_LimitsNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_state.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_GoodsType2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_GoodsType1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_TypeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
