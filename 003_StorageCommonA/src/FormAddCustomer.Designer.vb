Partial Class FormAddCustomer

    '窗体重写 Dispose，以清理组件列表。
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
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents t_id As System.Windows.Forms.Label
    Friend WithEvents B_reset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Enter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents T_RateT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_RateV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T_RateW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents T_mobile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents T_tel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents t_Person As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_address As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_CompanyName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_CompanyCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t_state As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents T_memo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents B_RateDay As DevExpress.XtraEditors.ButtonEdit

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.t_id = New System.Windows.Forms.Label
        Me.B_reset = New DevExpress.XtraEditors.SimpleButton
        Me.B_Cancel = New DevExpress.XtraEditors.SimpleButton
        Me.B_Enter = New DevExpress.XtraEditors.SimpleButton
        Me.Label12 = New System.Windows.Forms.Label
        Me.T_RateT = New DevExpress.XtraEditors.TextEdit
        Me.T_RateV = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.T_RateW = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.T_mobile = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.T_tel = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.t_Person = New DevExpress.XtraEditors.TextEdit
        Me.T_address = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.T_CompanyName = New DevExpress.XtraEditors.TextEdit
        Me.T_CompanyCode = New DevExpress.XtraEditors.TextEdit
        Me.t_state = New DevExpress.XtraEditors.ComboBoxEdit
        Me.T_memo = New DevExpress.XtraEditors.MemoEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.时间控件 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.B_RateDay = New DevExpress.XtraEditors.ButtonEdit
        Me.GroupBox2.SuspendLayout()
        CType(Me.T_RateT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_RateV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_RateW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_mobile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_tel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Person.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_address.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_CompanyName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_CompanyCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_state.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_memo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.B_RateDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.t_id)
        Me.GroupBox2.Controls.Add(Me.B_reset)
        Me.GroupBox2.Controls.Add(Me.B_Cancel)
        Me.GroupBox2.Controls.Add(Me.B_Enter)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 184)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(382, 37)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        '
        't_id
        '
        Me.t_id.Location = New System.Drawing.Point(24, 24)
        Me.t_id.Name = "t_id"
        Me.t_id.Size = New System.Drawing.Size(8, 8)
        Me.t_id.TabIndex = 25
        Me.t_id.Visible = False
        '
        'B_reset
        '
        Me.B_reset.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_reset.Appearance.Options.UseForeColor = True
        Me.B_reset.Location = New System.Drawing.Point(168, 8)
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
        Me.B_Cancel.Location = New System.Drawing.Point(224, 8)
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
        Me.B_Enter.Location = New System.Drawing.Point(112, 8)
        Me.B_Enter.LookAndFeel.SkinName = "Money Twins"
        Me.B_Enter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Enter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Enter.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Enter.Name = "B_Enter"
        Me.B_Enter.Size = New System.Drawing.Size(48, 23)
        Me.B_Enter.TabIndex = 22
        Me.B_Enter.Text = "保存"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(167, 102)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 16)
        Me.Label12.TabIndex = 242
        Me.Label12.Text = "按天数计费的费率："
        '
        'T_RateT
        '
        Me.T_RateT.EditValue = ""
        Me.T_RateT.Location = New System.Drawing.Point(275, 76)
        Me.T_RateT.Name = "T_RateT"
        Me.T_RateT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_RateT.Size = New System.Drawing.Size(85, 21)
        Me.T_RateT.TabIndex = 241
        '
        'T_RateV
        '
        Me.T_RateV.EditValue = ""
        Me.T_RateV.Location = New System.Drawing.Point(275, 54)
        Me.T_RateV.Name = "T_RateV"
        Me.T_RateV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_RateV.Size = New System.Drawing.Size(85, 21)
        Me.T_RateV.TabIndex = 240
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(155, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 16)
        Me.Label9.TabIndex = 239
        Me.Label9.Text = "按库位计费时的费率："
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(155, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 16)
        Me.Label10.TabIndex = 238
        Me.Label10.Text = "按体积计费时的费率："
        '
        'T_RateW
        '
        Me.T_RateW.EditValue = ""
        Me.T_RateW.Location = New System.Drawing.Point(275, 32)
        Me.T_RateW.Name = "T_RateW"
        Me.T_RateW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_RateW.Size = New System.Drawing.Size(85, 21)
        Me.T_RateW.TabIndex = 237
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(155, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 16)
        Me.Label11.TabIndex = 236
        Me.Label11.Text = "按重量计费时的费率："
        '
        'T_mobile
        '
        Me.T_mobile.EditValue = ""
        Me.T_mobile.Location = New System.Drawing.Point(53, 120)
        Me.T_mobile.Name = "T_mobile"
        Me.T_mobile.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_mobile.Size = New System.Drawing.Size(100, 21)
        Me.T_mobile.TabIndex = 48
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.Location = New System.Drawing.Point(4, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "手  机："
        '
        'T_tel
        '
        Me.T_tel.EditValue = ""
        Me.T_tel.Location = New System.Drawing.Point(53, 76)
        Me.T_tel.Name = "T_tel"
        Me.T_tel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_tel.Size = New System.Drawing.Size(100, 21)
        Me.T_tel.TabIndex = 46
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.Location = New System.Drawing.Point(4, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 16)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "电  话："
        '
        't_Person
        '
        Me.t_Person.EditValue = ""
        Me.t_Person.Location = New System.Drawing.Point(53, 98)
        Me.t_Person.Name = "t_Person"
        Me.t_Person.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_Person.Size = New System.Drawing.Size(100, 21)
        Me.t_Person.TabIndex = 44
        '
        'T_address
        '
        Me.T_address.EditValue = ""
        Me.T_address.Location = New System.Drawing.Point(53, 54)
        Me.T_address.Name = "T_address"
        Me.T_address.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_address.Size = New System.Drawing.Size(100, 21)
        Me.T_address.TabIndex = 43
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Location = New System.Drawing.Point(4, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 16)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "地  址："
        '
        'T_CompanyName
        '
        Me.T_CompanyName.EditValue = ""
        Me.T_CompanyName.Location = New System.Drawing.Point(203, 10)
        Me.T_CompanyName.Name = "T_CompanyName"
        Me.T_CompanyName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_CompanyName.Size = New System.Drawing.Size(157, 21)
        Me.T_CompanyName.TabIndex = 41
        '
        'T_CompanyCode
        '
        Me.T_CompanyCode.EditValue = ""
        Me.T_CompanyCode.Enabled = False
        Me.T_CompanyCode.Location = New System.Drawing.Point(53, 10)
        Me.T_CompanyCode.Name = "T_CompanyCode"
        Me.T_CompanyCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_CompanyCode.Size = New System.Drawing.Size(100, 21)
        Me.T_CompanyCode.TabIndex = 40
        '
        't_state
        '
        Me.t_state.EditValue = "使用"
        Me.t_state.Location = New System.Drawing.Point(53, 32)
        Me.t_state.Name = "t_state"
        Me.t_state.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_state.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_state.Properties.Items.AddRange(New Object() {"使用", "停用"})
        Me.t_state.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_state.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_state.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_state.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_state.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.t_state.Size = New System.Drawing.Size(100, 21)
        Me.t_state.TabIndex = 39
        '
        'T_memo
        '
        Me.T_memo.EditValue = ""
        Me.T_memo.Location = New System.Drawing.Point(53, 142)
        Me.T_memo.Name = "T_memo"
        Me.T_memo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_memo.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_memo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_memo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_memo.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_memo.Size = New System.Drawing.Size(323, 43)
        Me.T_memo.TabIndex = 38
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(4, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 16)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "状  态："
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Location = New System.Drawing.Point(4, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 16)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "备  注："
        '
        '时间控件
        '
        Me.时间控件.BackColor = System.Drawing.Color.LightSteelBlue
        Me.时间控件.Location = New System.Drawing.Point(4, 14)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(66, 16)
        Me.时间控件.TabIndex = 33
        Me.时间控件.Text = "编  号："
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Location = New System.Drawing.Point(4, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 16)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "联系人："
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Location = New System.Drawing.Point(155, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 16)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "名  称："
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox1.Controls.Add(Me.B_RateDay)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.T_RateT)
        Me.GroupBox1.Controls.Add(Me.T_RateV)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.T_RateW)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.T_mobile)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.T_tel)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.t_Person)
        Me.GroupBox1.Controls.Add(Me.T_address)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.T_CompanyName)
        Me.GroupBox1.Controls.Add(Me.T_CompanyCode)
        Me.GroupBox1.Controls.Add(Me.t_state)
        Me.GroupBox1.Controls.Add(Me.T_memo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(382, 192)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        '
        'B_RateDay
        '
        Me.B_RateDay.EditValue = ""
        Me.B_RateDay.Location = New System.Drawing.Point(275, 98)
        Me.B_RateDay.Name = "B_RateDay"
        Me.B_RateDay.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_RateDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_RateDay.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_RateDay.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_RateDay.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_RateDay.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_RateDay.Properties.ReadOnly = True
        Me.B_RateDay.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.B_RateDay.Size = New System.Drawing.Size(85, 21)
        Me.B_RateDay.TabIndex = 243
        '
        'FormAddCustomer
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(387, 223)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormAddCustomer"
        Me.Text = "货主设置"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.T_RateT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_RateV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_RateW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_mobile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_tel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Person.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_address.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_CompanyName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_CompanyCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_state.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_memo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.B_RateDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
