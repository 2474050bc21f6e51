Partial Class FormDepotInfo
    Inherits BasicForm

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '该调用是 Windows 窗体设计器所必需的。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents l_id As System.Windows.Forms.Label
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents b_del As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents t_code As System.Windows.Forms.TextBox
    Friend WithEvents t_name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents T_MaxVol As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents T_MaxLoadage As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents T_Type As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents T_Memo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents T_area As System.Windows.Forms.TextBox
    Friend WithEvents T_Length As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents T_Width As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents T_MaxNum As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents t_y As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents t_x As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents T_NowNum As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.b_del = New DevExpress.XtraEditors.SimpleButton
        Me.l_id = New System.Windows.Forms.Label
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Save = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.T_NowNum = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.T_Width = New DevExpress.XtraEditors.SpinEdit
        Me.T_Length = New DevExpress.XtraEditors.SpinEdit
        Me.t_y = New DevExpress.XtraEditors.SpinEdit
        Me.t_x = New DevExpress.XtraEditors.SpinEdit
        Me.T_MaxNum = New DevExpress.XtraEditors.SpinEdit
        Me.T_area = New System.Windows.Forms.TextBox
        Me.T_Memo = New DevExpress.XtraEditors.MemoEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.T_MaxLoadage = New DevExpress.XtraEditors.CalcEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.T_Type = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.T_MaxVol = New DevExpress.XtraEditors.CalcEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.t_name = New System.Windows.Forms.TextBox
        Me.t_code = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_Width.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Length.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_y.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_x.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_MaxNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Memo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_MaxLoadage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GroupBox2.Location = New System.Drawing.Point(1, 155)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(495, 44)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        '
        'b_del
        '
        Me.b_del.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_del.Appearance.Options.UseForeColor = True
        Me.b_del.Location = New System.Drawing.Point(176, 13)
        Me.b_del.LookAndFeel.SkinName = "Money Twins"
        Me.b_del.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_del.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_del.LookAndFeel.UseWindowsXPTheme = False
        Me.b_del.Name = "b_del"
        Me.b_del.Size = New System.Drawing.Size(56, 23)
        Me.b_del.TabIndex = 28
        Me.b_del.Text = "删除"
        '
        'l_id
        '
        Me.l_id.Location = New System.Drawing.Point(24, 16)
        Me.l_id.Name = "l_id"
        Me.l_id.Size = New System.Drawing.Size(48, 16)
        Me.l_id.TabIndex = 27
        Me.l_id.Visible = False
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(320, 13)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(56, 23)
        Me.B_Exit.TabIndex = 19
        Me.B_Exit.Text = "退出"
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(248, 13)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(56, 23)
        Me.B_Clear.TabIndex = 18
        Me.B_Clear.Text = "清空"
        '
        'B_Save
        '
        Me.B_Save.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Save.Appearance.Options.UseForeColor = True
        Me.B_Save.Location = New System.Drawing.Point(104, 13)
        Me.B_Save.LookAndFeel.SkinName = "Money Twins"
        Me.B_Save.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Save.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Save.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(56, 23)
        Me.B_Save.TabIndex = 17
        Me.B_Save.Text = "保存"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.T_NowNum)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.T_Width)
        Me.GroupBox1.Controls.Add(Me.T_Length)
        Me.GroupBox1.Controls.Add(Me.t_y)
        Me.GroupBox1.Controls.Add(Me.t_x)
        Me.GroupBox1.Controls.Add(Me.T_MaxNum)
        Me.GroupBox1.Controls.Add(Me.T_area)
        Me.GroupBox1.Controls.Add(Me.T_Memo)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.T_MaxLoadage)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.T_Type)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.T_MaxVol)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.t_name)
        Me.GroupBox1.Controls.Add(Me.t_code)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(495, 160)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "库位信息"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(304, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 16)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "层"
        '
        'T_NowNum
        '
        Me.T_NowNum.BackColor = System.Drawing.Color.White
        Me.T_NowNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_NowNum.Location = New System.Drawing.Point(240, 40)
        Me.T_NowNum.Name = "T_NowNum"
        Me.T_NowNum.ReadOnly = True
        Me.T_NowNum.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.T_NowNum.Size = New System.Drawing.Size(64, 21)
        Me.T_NowNum.TabIndex = 6
        Me.T_NowNum.Text = ""
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(176, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 16)
        Me.Label16.TabIndex = 73
        Me.Label16.Text = "当前层数："
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(304, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 16)
        Me.Label15.TabIndex = 72
        Me.Label15.Text = "层"
        '
        'T_Width
        '
        Me.T_Width.EditValue = New Decimal(New Integer() {40, 0, 0, 0})
        Me.T_Width.Location = New System.Drawing.Point(424, 40)
        Me.T_Width.Name = "T_Width"
        Me.T_Width.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Width.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.T_Width.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_Width.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_Width.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_Width.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_Width.Properties.UseCtrlIncrement = False
        Me.T_Width.Size = New System.Drawing.Size(56, 21)
        Me.T_Width.TabIndex = 10
        '
        'T_Length
        '
        Me.T_Length.EditValue = New Decimal(New Integer() {40, 0, 0, 0})
        Me.T_Length.Location = New System.Drawing.Point(424, 16)
        Me.T_Length.Name = "T_Length"
        Me.T_Length.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Length.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.T_Length.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_Length.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_Length.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_Length.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_Length.Properties.UseCtrlIncrement = False
        Me.T_Length.Size = New System.Drawing.Size(56, 21)
        Me.T_Length.TabIndex = 9
        '
        't_y
        '
        Me.t_y.EditValue = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t_y.Location = New System.Drawing.Point(424, 88)
        Me.t_y.Name = "t_y"
        Me.t_y.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_y.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.t_y.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_y.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_y.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_y.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_y.Properties.UseCtrlIncrement = False
        Me.t_y.Size = New System.Drawing.Size(56, 21)
        Me.t_y.TabIndex = 12
        '
        't_x
        '
        Me.t_x.EditValue = New Decimal(New Integer() {350, 0, 0, 0})
        Me.t_x.Location = New System.Drawing.Point(424, 64)
        Me.t_x.Name = "t_x"
        Me.t_x.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_x.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.t_x.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_x.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_x.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_x.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_x.Properties.UseCtrlIncrement = False
        Me.t_x.Size = New System.Drawing.Size(56, 21)
        Me.t_x.TabIndex = 11
        '
        'T_MaxNum
        '
        Me.T_MaxNum.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.T_MaxNum.Location = New System.Drawing.Point(240, 16)
        Me.T_MaxNum.Name = "T_MaxNum"
        Me.T_MaxNum.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_MaxNum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.T_MaxNum.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_MaxNum.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_MaxNum.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_MaxNum.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_MaxNum.Properties.UseCtrlIncrement = False
        Me.T_MaxNum.Size = New System.Drawing.Size(64, 21)
        Me.T_MaxNum.TabIndex = 5
        '
        'T_area
        '
        Me.T_area.BackColor = System.Drawing.Color.White
        Me.T_area.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_area.Location = New System.Drawing.Point(72, 64)
        Me.T_area.Name = "T_area"
        Me.T_area.Size = New System.Drawing.Size(96, 21)
        Me.T_area.TabIndex = 3
        Me.T_area.Text = ""
        '
        'T_Memo
        '
        Me.T_Memo.EditValue = ""
        Me.T_Memo.Location = New System.Drawing.Point(72, 112)
        Me.T_Memo.Name = "T_Memo"
        Me.T_Memo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Memo.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_Memo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_Memo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_Memo.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_Memo.Size = New System.Drawing.Size(416, 40)
        Me.T_Memo.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 120)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 16)
        Me.Label14.TabIndex = 71
        Me.Label14.Text = "备    注："
        '
        'T_MaxLoadage
        '
        Me.T_MaxLoadage.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.T_MaxLoadage.Location = New System.Drawing.Point(240, 64)
        Me.T_MaxLoadage.Name = "T_MaxLoadage"
        Me.T_MaxLoadage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_MaxLoadage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.T_MaxLoadage.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_MaxLoadage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_MaxLoadage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_MaxLoadage.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_MaxLoadage.Size = New System.Drawing.Size(64, 21)
        Me.T_MaxLoadage.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(176, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "最大承重："
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(176, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 16)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "最大容量："
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(344, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = " Y 轴 坐 标："
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(304, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 16)
        Me.Label12.TabIndex = 68
        Me.Label12.Text = "立方米"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(304, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 16)
        Me.Label11.TabIndex = 67
        Me.Label11.Text = "吨"
        '
        'T_Type
        '
        Me.T_Type.EditValue = "托盘"
        Me.T_Type.Location = New System.Drawing.Point(72, 88)
        Me.T_Type.Name = "T_Type"
        Me.T_Type.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.T_Type.Properties.Items.AddRange(New Object() {"托盘", "货架"})
        Me.T_Type.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_Type.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_Type.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_Type.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_Type.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.T_Type.Size = New System.Drawing.Size(96, 21)
        Me.T_Type.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label10.Location = New System.Drawing.Point(8, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 23)
        Me.Label10.TabIndex = 65
        Me.Label10.Text = "库位类型："
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.Location = New System.Drawing.Point(8, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 16)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "所属区域："
        '
        'T_MaxVol
        '
        Me.T_MaxVol.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.T_MaxVol.Location = New System.Drawing.Point(240, 88)
        Me.T_MaxVol.Name = "T_MaxVol"
        Me.T_MaxVol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_MaxVol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.T_MaxVol.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_MaxVol.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_MaxVol.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_MaxVol.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_MaxVol.Size = New System.Drawing.Size(64, 21)
        Me.T_MaxVol.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(176, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "最大体积："
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(344, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = " X 轴 坐 标："
        '
        't_name
        '
        Me.t_name.BackColor = System.Drawing.Color.White
        Me.t_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_name.Location = New System.Drawing.Point(72, 40)
        Me.t_name.Name = "t_name"
        Me.t_name.Size = New System.Drawing.Size(96, 21)
        Me.t_name.TabIndex = 2
        Me.t_name.Text = ""
        '
        't_code
        '
        Me.t_code.BackColor = System.Drawing.Color.White
        Me.t_code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_code.Enabled = False
        Me.t_code.Location = New System.Drawing.Point(72, 16)
        Me.t_code.Name = "t_code"
        Me.t_code.ReadOnly = True
        Me.t_code.Size = New System.Drawing.Size(96, 21)
        Me.t_code.TabIndex = 1
        Me.t_code.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 23)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "库位编号："
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 23)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "库位名称："
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(336, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "库位长度像素："
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(336, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "库位宽度像素："
        '
        'FormDepotInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(498, 200)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormDepotInfo"
        Me.Text = "库位信息"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_Width.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Length.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_y.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_x.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_MaxNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Memo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_MaxLoadage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_MaxVol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
