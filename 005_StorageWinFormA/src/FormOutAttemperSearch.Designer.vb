<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOutAttemperSearch
    Inherits StorageCommonA.FormCss

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents T_GoodsName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents MoveTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents MoveDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MoveTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents t_MovePerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents t_InPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents t_MoveNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t_InNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents C_MoveFlag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents C_Inflag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents InTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents T_OrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_billno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents B_Customer As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents T_SortNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents InDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents MoveDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents InTime1 As DevExpress.XtraEditors.TimeEdit

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton
        Me.T_GoodsName = New DevExpress.XtraEditors.TextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.MoveTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.MoveDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.MoveTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.t_MovePerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.t_InPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.t_MoveNo = New DevExpress.XtraEditors.TextEdit
        Me.t_InNo = New DevExpress.XtraEditors.TextEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.C_MoveFlag = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.C_Inflag = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.InTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.InDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.T_OrderNo = New DevExpress.XtraEditors.TextEdit
        Me.T_billno = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.时间控件 = New System.Windows.Forms.Label
        Me.B_Customer = New DevExpress.XtraEditors.ButtonEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.InTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.MoveDate2 = New DevExpress.XtraEditors.DateEdit
        Me.InDate2 = New DevExpress.XtraEditors.DateEdit
        Me.T_SortNo = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_MovePerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_InPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_MoveNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_InNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_MoveFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Inflag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_SortNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_Clear)
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Search)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 139)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(468, 38)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(208, 8)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(60, 25)
        Me.B_Clear.TabIndex = 24
        Me.B_Clear.Text = "清除"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(280, 8)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 25
        Me.B_Exit.Text = "退出"
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(136, 8)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(60, 25)
        Me.B_Search.TabIndex = 23
        Me.B_Search.Text = "查询"
        '
        'T_GoodsName
        '
        Me.T_GoodsName.EditValue = ""
        Me.T_GoodsName.Location = New System.Drawing.Point(236, 32)
        Me.T_GoodsName.Name = "T_GoodsName"
        Me.T_GoodsName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsName.Size = New System.Drawing.Size(80, 21)
        Me.T_GoodsName.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label16.Location = New System.Drawing.Point(175, 36)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 16)
        Me.Label16.TabIndex = 290
        Me.Label16.Text = "货物名称："
        '
        'MoveTime1
        '
        Me.MoveTime1.EditValue = New Date(CType(0, Long))
        Me.MoveTime1.Location = New System.Drawing.Point(170, 120)
        Me.MoveTime1.Name = "MoveTime1"
        Me.MoveTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.MoveTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveTime1.Properties.UseCtrlIncrement = False
        Me.MoveTime1.Size = New System.Drawing.Size(68, 21)
        Me.MoveTime1.TabIndex = 17
        '
        'MoveDate1
        '
        Me.MoveDate1.EditValue = ""
        Me.MoveDate1.Location = New System.Drawing.Point(88, 120)
        Me.MoveDate1.Name = "MoveDate1"
        Me.MoveDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MoveDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveDate1.Size = New System.Drawing.Size(84, 21)
        Me.MoveDate1.TabIndex = 16
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.Location = New System.Drawing.Point(242, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 16)
        Me.Label4.TabIndex = 279
        Me.Label4.Text = "-----------"
        '
        'MoveTime2
        '
        Me.MoveTime2.EditValue = New Date(CType(0, Long))
        Me.MoveTime2.Location = New System.Drawing.Point(392, 120)
        Me.MoveTime2.Name = "MoveTime2"
        Me.MoveTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.MoveTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveTime2.Properties.UseCtrlIncrement = False
        Me.MoveTime2.Size = New System.Drawing.Size(68, 21)
        Me.MoveTime2.TabIndex = 19
        '
        't_MovePerson
        '
        Me.t_MovePerson.EditValue = ""
        Me.t_MovePerson.Location = New System.Drawing.Point(88, 76)
        Me.t_MovePerson.Name = "t_MovePerson"
        Me.t_MovePerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_MovePerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.t_MovePerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_MovePerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_MovePerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_MovePerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_MovePerson.Size = New System.Drawing.Size(84, 21)
        Me.t_MovePerson.TabIndex = 20
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label17.Location = New System.Drawing.Point(4, 79)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 16)
        Me.Label17.TabIndex = 274
        Me.Label17.Text = "移   库   人："
        '
        't_InPerson
        '
        Me.t_InPerson.EditValue = ""
        Me.t_InPerson.Location = New System.Drawing.Point(88, 54)
        Me.t_InPerson.Name = "t_InPerson"
        Me.t_InPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_InPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.t_InPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_InPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_InPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_InPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_InPerson.Size = New System.Drawing.Size(84, 21)
        Me.t_InPerson.TabIndex = 13
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label15.Location = New System.Drawing.Point(4, 57)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 16)
        Me.Label15.TabIndex = 271
        Me.Label15.Text = "入   库   人："
        '
        't_MoveNo
        '
        Me.t_MoveNo.EditValue = ""
        Me.t_MoveNo.Location = New System.Drawing.Point(236, 76)
        Me.t_MoveNo.Name = "t_MoveNo"
        Me.t_MoveNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_MoveNo.Size = New System.Drawing.Size(80, 21)
        Me.t_MoveNo.TabIndex = 21
        '
        't_InNo
        '
        Me.t_InNo.EditValue = ""
        Me.t_InNo.Location = New System.Drawing.Point(236, 54)
        Me.t_InNo.Name = "t_InNo"
        Me.t_InNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_InNo.Size = New System.Drawing.Size(80, 21)
        Me.t_InNo.TabIndex = 14
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.Location = New System.Drawing.Point(175, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 16)
        Me.Label27.TabIndex = 267
        Me.Label27.Text = "移 库 号："
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label25.Location = New System.Drawing.Point(175, 56)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 16)
        Me.Label25.TabIndex = 265
        Me.Label25.Text = "入 库 号："
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label19.Location = New System.Drawing.Point(4, 128)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 16)
        Me.Label19.TabIndex = 261
        Me.Label19.Text = "移 库  日 期："
        '
        'C_MoveFlag
        '
        Me.C_MoveFlag.EditValue = ""
        Me.C_MoveFlag.Location = New System.Drawing.Point(385, 76)
        Me.C_MoveFlag.Name = "C_MoveFlag"
        Me.C_MoveFlag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_MoveFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_MoveFlag.Properties.Items.AddRange(New Object() {"", "0/未移库", "1/已移库"})
        Me.C_MoveFlag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_MoveFlag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_MoveFlag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_MoveFlag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_MoveFlag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.C_MoveFlag.Size = New System.Drawing.Size(75, 21)
        Me.C_MoveFlag.TabIndex = 22
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label24.Location = New System.Drawing.Point(322, 80)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 16)
        Me.Label24.TabIndex = 251
        Me.Label24.Text = "移库状态："
        '
        'C_Inflag
        '
        Me.C_Inflag.EditValue = ""
        Me.C_Inflag.Location = New System.Drawing.Point(385, 54)
        Me.C_Inflag.Name = "C_Inflag"
        Me.C_Inflag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_Inflag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_Inflag.Properties.Items.AddRange(New Object() {"", "0/未入库", "1/已入库"})
        Me.C_Inflag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_Inflag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_Inflag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_Inflag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_Inflag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.C_Inflag.Size = New System.Drawing.Size(75, 21)
        Me.C_Inflag.TabIndex = 15
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label33.Location = New System.Drawing.Point(322, 56)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 16)
        Me.Label33.TabIndex = 247
        Me.Label33.Text = "入库状态："
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Location = New System.Drawing.Point(241, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 16)
        Me.Label5.TabIndex = 243
        Me.Label5.Text = "-----------"
        '
        'InTime2
        '
        Me.InTime2.EditValue = New Date(CType(0, Long))
        Me.InTime2.Location = New System.Drawing.Point(392, 98)
        Me.InTime2.Name = "InTime2"
        Me.InTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InTime2.Properties.UseCtrlIncrement = False
        Me.InTime2.Size = New System.Drawing.Size(68, 21)
        Me.InTime2.TabIndex = 12
        '
        'InDate1
        '
        Me.InDate1.EditValue = ""
        Me.InDate1.Location = New System.Drawing.Point(88, 98)
        Me.InDate1.Name = "InDate1"
        Me.InDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InDate1.Size = New System.Drawing.Size(84, 21)
        Me.InDate1.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(4, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 16)
        Me.Label13.TabIndex = 237
        Me.Label13.Text = "实际入库时间："
        '
        'T_OrderNo
        '
        Me.T_OrderNo.EditValue = ""
        Me.T_OrderNo.Location = New System.Drawing.Point(88, 10)
        Me.T_OrderNo.Name = "T_OrderNo"
        Me.T_OrderNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OrderNo.Size = New System.Drawing.Size(84, 21)
        Me.T_OrderNo.TabIndex = 1
        '
        'T_billno
        '
        Me.T_billno.EditValue = ""
        Me.T_billno.Location = New System.Drawing.Point(88, 32)
        Me.T_billno.Name = "T_billno"
        Me.T_billno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_billno.Size = New System.Drawing.Size(84, 21)
        Me.T_billno.TabIndex = 7
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label38.Location = New System.Drawing.Point(4, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(96, 16)
        Me.Label38.TabIndex = 181
        Me.Label38.Text = "委   托   号："
        '
        '时间控件
        '
        Me.时间控件.BackColor = System.Drawing.Color.LightSteelBlue
        Me.时间控件.Location = New System.Drawing.Point(4, 14)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(104, 16)
        Me.时间控件.TabIndex = 180
        Me.时间控件.Text = "订   单   号："
        '
        'B_Customer
        '
        Me.B_Customer.EditValue = ""
        Me.B_Customer.Location = New System.Drawing.Point(236, 10)
        Me.B_Customer.Name = "B_Customer"
        Me.B_Customer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Customer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_Customer.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Customer.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Customer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Customer.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Customer.Properties.ReadOnly = True
        Me.B_Customer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_Customer.Size = New System.Drawing.Size(224, 21)
        Me.B_Customer.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.Location = New System.Drawing.Point(175, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "货主名称："
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox1.Controls.Add(Me.InTime1)
        Me.GroupBox1.Controls.Add(Me.MoveDate2)
        Me.GroupBox1.Controls.Add(Me.InDate2)
        Me.GroupBox1.Controls.Add(Me.T_SortNo)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.T_GoodsName)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.MoveTime1)
        Me.GroupBox1.Controls.Add(Me.MoveDate1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.MoveTime2)
        Me.GroupBox1.Controls.Add(Me.t_MovePerson)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.t_InPerson)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.t_MoveNo)
        Me.GroupBox1.Controls.Add(Me.t_InNo)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.C_MoveFlag)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.C_Inflag)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.InTime2)
        Me.GroupBox1.Controls.Add(Me.InDate1)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.T_OrderNo)
        Me.GroupBox1.Controls.Add(Me.T_billno)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Controls.Add(Me.B_Customer)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(468, 148)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        '
        'InTime1
        '
        Me.InTime1.EditValue = New Date(CType(0, Long))
        Me.InTime1.Location = New System.Drawing.Point(170, 98)
        Me.InTime1.Name = "InTime1"
        Me.InTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InTime1.Properties.UseCtrlIncrement = False
        Me.InTime1.Size = New System.Drawing.Size(68, 21)
        Me.InTime1.TabIndex = 10
        '
        'MoveDate2
        '
        Me.MoveDate2.EditValue = ""
        Me.MoveDate2.Location = New System.Drawing.Point(309, 120)
        Me.MoveDate2.Name = "MoveDate2"
        Me.MoveDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MoveDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveDate2.Size = New System.Drawing.Size(84, 21)
        Me.MoveDate2.TabIndex = 18
        '
        'InDate2
        '
        Me.InDate2.EditValue = ""
        Me.InDate2.Location = New System.Drawing.Point(309, 98)
        Me.InDate2.Name = "InDate2"
        Me.InDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InDate2.Size = New System.Drawing.Size(84, 21)
        Me.InDate2.TabIndex = 11
        '
        'T_SortNo
        '
        Me.T_SortNo.EditValue = ""
        Me.T_SortNo.Location = New System.Drawing.Point(385, 32)
        Me.T_SortNo.Name = "T_SortNo"
        Me.T_SortNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_SortNo.Size = New System.Drawing.Size(75, 21)
        Me.T_SortNo.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label12.Location = New System.Drawing.Point(322, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 344
        Me.Label12.Text = "拣货单号："
        '
        'FormOutAttemperSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(474, 178)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormOutAttemperSearch"
        Me.Text = "查询条件"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_MovePerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_InPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_MoveNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_InNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_MoveFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Inflag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_SortNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
