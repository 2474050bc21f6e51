Partial Class FormSalverInfo
    Inherits BasicForm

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

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox

    Friend WithEvents l_id As System.Windows.Forms.Label

    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents b_del As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents t_code As System.Windows.Forms.TextBox
    Friend WithEvents t_name As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_depotNo As System.Windows.Forms.TextBox
    Friend WithEvents T_MaxLoadage As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents T_MaxVol As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.b_del = New DevExpress.XtraEditors.SimpleButton
        Me.l_id = New System.Windows.Forms.Label
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Save = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.T_MaxLoadage = New DevExpress.XtraEditors.CalcEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.T_MaxVol = New DevExpress.XtraEditors.CalcEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.T_depotNo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.t_name = New System.Windows.Forms.TextBox
        Me.t_code = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_MaxLoadage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_MaxVol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.b_del)
        Me.GroupBox2.Controls.Add(Me.l_id)
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Clear)
        Me.GroupBox2.Controls.Add(Me.B_Save)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 92)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(352, 44)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        '
        'b_del
        '
        Me.b_del.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_del.Appearance.Options.UseForeColor = True
        Me.b_del.Location = New System.Drawing.Point(120, 13)
        Me.b_del.LookAndFeel.SkinName = "Money Twins"
        Me.b_del.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_del.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_del.LookAndFeel.UseWindowsXPTheme = False
        Me.b_del.Name = "b_del"
        Me.b_del.Size = New System.Drawing.Size(48, 23)
        Me.b_del.TabIndex = 28
        Me.b_del.Text = "删除"
        '
        'l_id
        '
        Me.l_id.Location = New System.Drawing.Point(16, 16)
        Me.l_id.Name = "l_id"
        Me.l_id.Size = New System.Drawing.Size(48, 23)
        Me.l_id.TabIndex = 27
        Me.l_id.Visible = False
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(232, 13)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(48, 23)
        Me.B_Exit.TabIndex = 19
        Me.B_Exit.Text = "退出"
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(176, 13)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(48, 23)
        Me.B_Clear.TabIndex = 18
        Me.B_Clear.Text = "清空"
        '
        'B_Save
        '
        Me.B_Save.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Save.Appearance.Options.UseForeColor = True
        Me.B_Save.Location = New System.Drawing.Point(64, 13)
        Me.B_Save.LookAndFeel.SkinName = "Money Twins"
        Me.B_Save.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Save.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Save.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(48, 23)
        Me.B_Save.TabIndex = 17
        Me.B_Save.Text = "保存"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_MaxLoadage)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.T_MaxVol)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.T_depotNo)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.t_name)
        Me.GroupBox1.Controls.Add(Me.t_code)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 96)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'T_MaxLoadage
        '
        Me.T_MaxLoadage.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.T_MaxLoadage.Location = New System.Drawing.Point(240, 16)
        Me.T_MaxLoadage.Name = "T_MaxLoadage"
        Me.T_MaxLoadage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_MaxLoadage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.T_MaxLoadage.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_MaxLoadage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_MaxLoadage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_MaxLoadage.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_MaxLoadage.Size = New System.Drawing.Size(56, 21)
        Me.T_MaxLoadage.TabIndex = 69
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(176, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 71
        Me.Label8.Text = "最大承重："
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(304, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 16)
        Me.Label12.TabIndex = 74
        Me.Label12.Text = "立方米"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(304, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 16)
        Me.Label11.TabIndex = 73
        Me.Label11.Text = "吨"
        '
        'T_MaxVol
        '
        Me.T_MaxVol.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.T_MaxVol.Location = New System.Drawing.Point(240, 40)
        Me.T_MaxVol.Name = "T_MaxVol"
        Me.T_MaxVol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_MaxVol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.T_MaxVol.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_MaxVol.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_MaxVol.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_MaxVol.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_MaxVol.Size = New System.Drawing.Size(56, 21)
        Me.T_MaxVol.TabIndex = 70
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(176, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 72
        Me.Label7.Text = "最大体积："
        '
        'T_depotNo
        '
        Me.T_depotNo.BackColor = System.Drawing.Color.White
        Me.T_depotNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_depotNo.Enabled = False
        Me.T_depotNo.Location = New System.Drawing.Point(72, 64)
        Me.T_depotNo.Name = "T_depotNo"
        Me.T_depotNo.ReadOnly = True
        Me.T_depotNo.Size = New System.Drawing.Size(96, 21)
        Me.T_depotNo.TabIndex = 57
        Me.T_depotNo.Text = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Location = New System.Drawing.Point(8, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "所属库位："
        '
        't_name
        '
        Me.t_name.BackColor = System.Drawing.Color.White
        Me.t_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_name.Location = New System.Drawing.Point(72, 40)
        Me.t_name.Name = "t_name"
        Me.t_name.Size = New System.Drawing.Size(96, 21)
        Me.t_name.TabIndex = 48
        Me.t_name.Text = ""
        '
        't_code
        '
        Me.t_code.BackColor = System.Drawing.Color.White
        Me.t_code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_code.Location = New System.Drawing.Point(72, 14)
        Me.t_code.Name = "t_code"
        Me.t_code.Size = New System.Drawing.Size(96, 21)
        Me.t_code.TabIndex = 47
        Me.t_code.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "编    号："
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "名    称："
        '
        'FormSalverInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(354, 136)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormSalverInfo"
        Me.Text = "货架/托盘信息"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_MaxLoadage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_MaxVol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
