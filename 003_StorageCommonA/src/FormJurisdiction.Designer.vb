Partial Class FormJurisdiction
    Inherits FormCss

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
    Friend WithEvents B_Enter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents t_username As System.Windows.Forms.Label
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Enter = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.t_username = New System.Windows.Forms.Label
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Enter)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 184)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(424, 42)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(224, 10)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(48, 23)
        Me.B_Exit.TabIndex = 30
        Me.B_Exit.Text = "退出"
        '
        'B_Enter
        '
        Me.B_Enter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Enter.Appearance.Options.UseForeColor = True
        Me.B_Enter.Location = New System.Drawing.Point(152, 10)
        Me.B_Enter.LookAndFeel.SkinName = "Money Twins"
        Me.B_Enter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Enter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Enter.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Enter.Name = "B_Enter"
        Me.B_Enter.Size = New System.Drawing.Size(48, 23)
        Me.B_Enter.TabIndex = 29
        Me.B_Enter.Text = "确定"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox28)
        Me.GroupBox1.Controls.Add(Me.CheckBox29)
        Me.GroupBox1.Controls.Add(Me.CheckBox27)
        Me.GroupBox1.Controls.Add(Me.CheckBox24)
        Me.GroupBox1.Controls.Add(Me.CheckBox25)
        Me.GroupBox1.Controls.Add(Me.CheckBox26)
        Me.GroupBox1.Controls.Add(Me.CheckBox23)
        Me.GroupBox1.Controls.Add(Me.CheckBox22)
        Me.GroupBox1.Controls.Add(Me.t_username)
        Me.GroupBox1.Controls.Add(Me.CheckBox19)
        Me.GroupBox1.Controls.Add(Me.CheckBox20)
        Me.GroupBox1.Controls.Add(Me.CheckBox21)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.CheckBox15)
        Me.GroupBox1.Controls.Add(Me.CheckBox16)
        Me.GroupBox1.Controls.Add(Me.CheckBox17)
        Me.GroupBox1.Controls.Add(Me.CheckBox18)
        Me.GroupBox1.Controls.Add(Me.CheckBox13)
        Me.GroupBox1.Controls.Add(Me.CheckBox12)
        Me.GroupBox1.Controls.Add(Me.CheckBox11)
        Me.GroupBox1.Controls.Add(Me.CheckBox10)
        Me.GroupBox1.Controls.Add(Me.CheckBox14)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(428, 184)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "权限"
        '
        'CheckBox28
        '
        Me.CheckBox28.Location = New System.Drawing.Point(336, 152)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox28.TabIndex = 50
        Me.CheckBox28.Text = "取消审核"
        '
        'CheckBox29
        '
        Me.CheckBox29.Location = New System.Drawing.Point(264, 152)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox29.TabIndex = 49
        Me.CheckBox29.Text = "取消对帐"
        '
        'CheckBox27
        '
        Me.CheckBox27.Location = New System.Drawing.Point(336, 128)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox27.TabIndex = 48
        Me.CheckBox27.Text = "费用销帐"
        '
        'CheckBox24
        '
        Me.CheckBox24.Location = New System.Drawing.Point(336, 56)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox24.TabIndex = 47
        Me.CheckBox24.Text = "费用审核"
        '
        'CheckBox25
        '
        Me.CheckBox25.Location = New System.Drawing.Point(336, 80)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox25.TabIndex = 46
        Me.CheckBox25.Text = "费用对帐"
        '
        'CheckBox26
        '
        Me.CheckBox26.Location = New System.Drawing.Point(336, 104)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox26.TabIndex = 45
        Me.CheckBox26.Text = "费用签字"
        '
        'CheckBox23
        '
        Me.CheckBox23.Location = New System.Drawing.Point(336, 32)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(88, 24)
        Me.CheckBox23.TabIndex = 44
        Me.CheckBox23.Text = "费用增删改"
        '
        'CheckBox22
        '
        Me.CheckBox22.Location = New System.Drawing.Point(264, 128)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox22.TabIndex = 43
        Me.CheckBox22.Text = "费用类型"
        '
        't_username
        '
        Me.t_username.Location = New System.Drawing.Point(16, 16)
        Me.t_username.Name = "t_username"
        Me.t_username.Size = New System.Drawing.Size(64, 16)
        Me.t_username.TabIndex = 42
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(264, 56)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox19.TabIndex = 41
        Me.CheckBox19.Text = "货主设置"
        '
        'CheckBox20
        '
        Me.CheckBox20.Location = New System.Drawing.Point(264, 80)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox20.TabIndex = 40
        Me.CheckBox20.Text = "费率设置"
        '
        'CheckBox21
        '
        Me.CheckBox21.Location = New System.Drawing.Point(264, 104)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox21.TabIndex = 39
        Me.CheckBox21.Text = "货物类型"
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(88, 56)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox6.TabIndex = 38
        Me.CheckBox6.Text = "出库管理"
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(168, 128)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.TabIndex = 37
        Me.CheckBox15.Text = "库 位  管 理"
        '
        'CheckBox16
        '
        Me.CheckBox16.Location = New System.Drawing.Point(8, 152)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox16.TabIndex = 36
        Me.CheckBox16.Text = "货物汇总"
        '
        'CheckBox17
        '
        Me.CheckBox17.Location = New System.Drawing.Point(88, 152)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox17.TabIndex = 35
        Me.CheckBox17.Text = "费用汇总"
        '
        'CheckBox18
        '
        Me.CheckBox18.Location = New System.Drawing.Point(264, 32)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox18.TabIndex = 34
        Me.CheckBox18.Text = "人员设置"
        '
        'CheckBox13
        '
        Me.CheckBox13.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox13.Location = New System.Drawing.Point(168, 104)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.TabIndex = 33
        Me.CheckBox13.Text = "盘点记录查询"
        '
        'CheckBox12
        '
        Me.CheckBox12.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox12.Location = New System.Drawing.Point(168, 80)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.TabIndex = 32
        Me.CheckBox12.Text = "货物记录查询"
        '
        'CheckBox11
        '
        Me.CheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox11.Location = New System.Drawing.Point(168, 56)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.TabIndex = 31
        Me.CheckBox11.Text = "盘 点  操 作"
        '
        'CheckBox10
        '
        Me.CheckBox10.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox10.Location = New System.Drawing.Point(160, 32)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.TabIndex = 30
        Me.CheckBox10.Text = "盘 点  查 询"
        '
        'CheckBox14
        '
        Me.CheckBox14.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox14.Location = New System.Drawing.Point(88, 32)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox14.TabIndex = 24
        Me.CheckBox14.Text = "费用操作"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(8, 128)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox5.TabIndex = 23
        Me.CheckBox5.Text = "扫描入库"
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(88, 128)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox9.TabIndex = 22
        Me.CheckBox9.Text = "扫描出库"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(8, 104)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox4.TabIndex = 21
        Me.CheckBox4.Text = "入库调度"
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(88, 104)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox8.TabIndex = 20
        Me.CheckBox8.Text = "出库检验"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(8, 80)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox3.TabIndex = 19
        Me.CheckBox3.Text = "入库检验"
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(88, 80)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox7.TabIndex = 18
        Me.CheckBox7.Text = "出库调度"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(8, 56)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(88, 24)
        Me.CheckBox2.TabIndex = 17
        Me.CheckBox2.Text = "入库查询"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox1.TabIndex = 15
        Me.CheckBox1.Text = "订单管理"
        '
        'FormJurisdiction
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(440, 229)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormJurisdiction"
        Me.Text = "权限设置"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
