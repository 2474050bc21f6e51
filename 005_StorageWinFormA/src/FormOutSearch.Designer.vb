Partial Class FormOutSearch

    '窗体重写 dispose 以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '必需的
    Private components As System.ComponentModel.IContainer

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
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T_OrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents InTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents InTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ROutTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents RInTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents RInDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ROutDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ROutTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents RInTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents RInDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ROutDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents MoveTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents MoveDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents MoveTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents MoveDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents B_OutAttemper As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Person As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents T_billno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents B_Customer As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents T_Count As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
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
        Me.InDate2 = New DevExpress.XtraEditors.DateEdit
        Me.InTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.InDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ROutTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.RInTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.RInDate2 = New DevExpress.XtraEditors.DateEdit
        Me.ROutDate2 = New DevExpress.XtraEditors.DateEdit
        Me.ROutTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.RInTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.RInDate1 = New DevExpress.XtraEditors.DateEdit
        Me.ROutDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.T_OrderNo = New DevExpress.XtraEditors.TextEdit
        Me.时间控件 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_Customer = New DevExpress.XtraEditors.ButtonEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.T_billno = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.B_Person = New DevExpress.XtraEditors.ButtonEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.MoveTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.MoveDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.MoveTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.MoveDate2 = New DevExpress.XtraEditors.DateEdit
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.T_Count = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_OutAttemper = New DevExpress.XtraEditors.SimpleButton
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton
        Me.DataGrid1 = New MyControl.myDataGrid
        CType(Me.t_MovePerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_InPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_MoveNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_InNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_MoveFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Inflag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ROutTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RInTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RInDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ROutDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ROutTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RInTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RInDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ROutDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Person.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        't_MovePerson
        '
        Me.t_MovePerson.EditValue = ""
        Me.t_MovePerson.Location = New System.Drawing.Point(444, 76)
        Me.t_MovePerson.Name = "t_MovePerson"
        Me.t_MovePerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_MovePerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.t_MovePerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_MovePerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_MovePerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_MovePerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_MovePerson.Size = New System.Drawing.Size(70, 21)
        Me.t_MovePerson.TabIndex = 27
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label17.Location = New System.Drawing.Point(396, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 16)
        Me.Label17.TabIndex = 274
        Me.Label17.Text = "移库人："
        '
        't_InPerson
        '
        Me.t_InPerson.EditValue = ""
        Me.t_InPerson.Location = New System.Drawing.Point(444, 54)
        Me.t_InPerson.Name = "t_InPerson"
        Me.t_InPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_InPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.t_InPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_InPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_InPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_InPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_InPerson.Size = New System.Drawing.Size(70, 21)
        Me.t_InPerson.TabIndex = 20
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label15.Location = New System.Drawing.Point(396, 59)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 16)
        Me.Label15.TabIndex = 271
        Me.Label15.Text = "入库人："
        '
        't_MoveNo
        '
        Me.t_MoveNo.EditValue = ""
        Me.t_MoveNo.Location = New System.Drawing.Point(704, 75)
        Me.t_MoveNo.Name = "t_MoveNo"
        Me.t_MoveNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_MoveNo.Size = New System.Drawing.Size(64, 21)
        Me.t_MoveNo.TabIndex = 28
        '
        't_InNo
        '
        Me.t_InNo.EditValue = ""
        Me.t_InNo.Location = New System.Drawing.Point(704, 53)
        Me.t_InNo.Name = "t_InNo"
        Me.t_InNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_InNo.Size = New System.Drawing.Size(64, 21)
        Me.t_InNo.TabIndex = 21
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.Location = New System.Drawing.Point(656, 81)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 16)
        Me.Label27.TabIndex = 267
        Me.Label27.Text = "移库号："
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label25.Location = New System.Drawing.Point(656, 58)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 16)
        Me.Label25.TabIndex = 265
        Me.Label25.Text = "入库号："
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label19.Location = New System.Drawing.Point(4, 81)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(92, 16)
        Me.Label19.TabIndex = 261
        Me.Label19.Text = "移 库  日 期："
        '
        'C_MoveFlag
        '
        Me.C_MoveFlag.EditValue = ""
        Me.C_MoveFlag.Location = New System.Drawing.Point(574, 75)
        Me.C_MoveFlag.Name = "C_MoveFlag"
        Me.C_MoveFlag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_MoveFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_MoveFlag.Properties.Items.AddRange(New Object() {"", "0/未移库", "1/已移库"})
        Me.C_MoveFlag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_MoveFlag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_MoveFlag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_MoveFlag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_MoveFlag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.C_MoveFlag.Size = New System.Drawing.Size(80, 21)
        Me.C_MoveFlag.TabIndex = 29
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label24.Location = New System.Drawing.Point(515, 79)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 16)
        Me.Label24.TabIndex = 251
        Me.Label24.Text = "移库状态："
        '
        'C_Inflag
        '
        Me.C_Inflag.EditValue = ""
        Me.C_Inflag.Location = New System.Drawing.Point(574, 53)
        Me.C_Inflag.Name = "C_Inflag"
        Me.C_Inflag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_Inflag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_Inflag.Properties.Items.AddRange(New Object() {"", "0/未入库", "1/已入库"})
        Me.C_Inflag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_Inflag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_Inflag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_Inflag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_Inflag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.C_Inflag.Size = New System.Drawing.Size(80, 21)
        Me.C_Inflag.TabIndex = 22
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label33.Location = New System.Drawing.Point(514, 59)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 16)
        Me.Label33.TabIndex = 247
        Me.Label33.Text = "入库状态："
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Location = New System.Drawing.Point(238, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(8, 16)
        Me.Label5.TabIndex = 243
        Me.Label5.Text = "-------"
        '
        'InTime2
        '
        Me.InTime2.EditValue = New Date(CType(0, Long))
        Me.InTime2.Location = New System.Drawing.Point(328, 54)
        Me.InTime2.Name = "InTime2"
        Me.InTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.InTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InTime2.Properties.UseCtrlIncrement = False
        Me.InTime2.Size = New System.Drawing.Size(68, 21)
        Me.InTime2.TabIndex = 19
        '
        'InDate2
        '
        Me.InDate2.EditValue = ""
        Me.InDate2.Location = New System.Drawing.Point(246, 54)
        Me.InDate2.Name = "InDate2"
        Me.InDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InDate2.Size = New System.Drawing.Size(84, 21)
        Me.InDate2.TabIndex = 18
        '
        'InTime1
        '
        Me.InTime1.EditValue = New Date(CType(0, Long))
        Me.InTime1.Location = New System.Drawing.Point(170, 54)
        Me.InTime1.Name = "InTime1"
        Me.InTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.InTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InTime1.Properties.UseCtrlIncrement = False
        Me.InTime1.Size = New System.Drawing.Size(68, 21)
        Me.InTime1.TabIndex = 17
        '
        'InDate1
        '
        Me.InDate1.EditValue = ""
        Me.InDate1.Location = New System.Drawing.Point(88, 54)
        Me.InDate1.Name = "InDate1"
        Me.InDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InDate1.Size = New System.Drawing.Size(84, 21)
        Me.InDate1.TabIndex = 16
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(4, 59)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 16)
        Me.Label13.TabIndex = 237
        Me.Label13.Text = "实际入库时间："
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Location = New System.Drawing.Point(238, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 16)
        Me.Label2.TabIndex = 229
        Me.Label2.Text = "-------"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Location = New System.Drawing.Point(238, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 16)
        Me.Label1.TabIndex = 228
        Me.Label1.Text = "-------"
        '
        'ROutTime2
        '
        Me.ROutTime2.EditValue = New Date(CType(0, Long))
        Me.ROutTime2.Location = New System.Drawing.Point(328, 32)
        Me.ROutTime2.Name = "ROutTime2"
        Me.ROutTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ROutTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ROutTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.ROutTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ROutTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ROutTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ROutTime2.Properties.UseCtrlIncrement = False
        Me.ROutTime2.Size = New System.Drawing.Size(68, 21)
        Me.ROutTime2.TabIndex = 12
        '
        'RInTime2
        '
        Me.RInTime2.EditValue = New Date(CType(0, Long))
        Me.RInTime2.Location = New System.Drawing.Point(328, 10)
        Me.RInTime2.Name = "RInTime2"
        Me.RInTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RInTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RInTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.RInTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RInTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RInTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.RInTime2.Properties.UseCtrlIncrement = False
        Me.RInTime2.Size = New System.Drawing.Size(68, 21)
        Me.RInTime2.TabIndex = 8
        '
        'RInDate2
        '
        Me.RInDate2.EditValue = ""
        Me.RInDate2.Location = New System.Drawing.Point(246, 10)
        Me.RInDate2.Name = "RInDate2"
        Me.RInDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RInDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RInDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.RInDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RInDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RInDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.RInDate2.Size = New System.Drawing.Size(84, 21)
        Me.RInDate2.TabIndex = 7
        '
        'ROutDate2
        '
        Me.ROutDate2.EditValue = ""
        Me.ROutDate2.Location = New System.Drawing.Point(246, 32)
        Me.ROutDate2.Name = "ROutDate2"
        Me.ROutDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ROutDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ROutDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.ROutDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ROutDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ROutDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ROutDate2.Size = New System.Drawing.Size(84, 21)
        Me.ROutDate2.TabIndex = 11
        '
        'ROutTime1
        '
        Me.ROutTime1.EditValue = New Date(CType(0, Long))
        Me.ROutTime1.Location = New System.Drawing.Point(170, 32)
        Me.ROutTime1.Name = "ROutTime1"
        Me.ROutTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ROutTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ROutTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.ROutTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ROutTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ROutTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ROutTime1.Properties.UseCtrlIncrement = False
        Me.ROutTime1.Size = New System.Drawing.Size(68, 21)
        Me.ROutTime1.TabIndex = 10
        '
        'RInTime1
        '
        Me.RInTime1.EditValue = New Date(CType(0, Long))
        Me.RInTime1.Location = New System.Drawing.Point(170, 10)
        Me.RInTime1.Name = "RInTime1"
        Me.RInTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RInTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RInTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.RInTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RInTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RInTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.RInTime1.Properties.UseCtrlIncrement = False
        Me.RInTime1.Size = New System.Drawing.Size(68, 21)
        Me.RInTime1.TabIndex = 6
        '
        'RInDate1
        '
        Me.RInDate1.EditValue = ""
        Me.RInDate1.Location = New System.Drawing.Point(88, 10)
        Me.RInDate1.Name = "RInDate1"
        Me.RInDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RInDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RInDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.RInDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RInDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RInDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.RInDate1.Size = New System.Drawing.Size(84, 21)
        Me.RInDate1.TabIndex = 5
        '
        'ROutDate1
        '
        Me.ROutDate1.EditValue = ""
        Me.ROutDate1.Location = New System.Drawing.Point(88, 32)
        Me.ROutDate1.Name = "ROutDate1"
        Me.ROutDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ROutDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ROutDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.ROutDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ROutDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ROutDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ROutDate1.Size = New System.Drawing.Size(84, 21)
        Me.ROutDate1.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(4, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 191
        Me.Label3.Text = "预订出库时间："
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(4, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 189
        Me.Label10.Text = "预订入库时间："
        '
        'T_OrderNo
        '
        Me.T_OrderNo.EditValue = ""
        Me.T_OrderNo.Location = New System.Drawing.Point(628, 9)
        Me.T_OrderNo.Name = "T_OrderNo"
        Me.T_OrderNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OrderNo.Size = New System.Drawing.Size(140, 21)
        Me.T_OrderNo.TabIndex = 1
        '
        '时间控件
        '
        Me.时间控件.BackColor = System.Drawing.Color.LightSteelBlue
        Me.时间控件.Location = New System.Drawing.Point(578, 14)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(59, 16)
        Me.时间控件.TabIndex = 180
        Me.时间控件.Text = "订单号："
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox2.Controls.Add(Me.B_Customer)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.T_billno)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.B_Person)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.MoveTime1)
        Me.GroupBox2.Controls.Add(Me.MoveDate1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.MoveTime2)
        Me.GroupBox2.Controls.Add(Me.MoveDate2)
        Me.GroupBox2.Controls.Add(Me.t_MovePerson)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.t_InPerson)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.t_MoveNo)
        Me.GroupBox2.Controls.Add(Me.t_InNo)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.C_MoveFlag)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.C_Inflag)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.InTime2)
        Me.GroupBox2.Controls.Add(Me.InDate2)
        Me.GroupBox2.Controls.Add(Me.InTime1)
        Me.GroupBox2.Controls.Add(Me.InDate1)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ROutTime2)
        Me.GroupBox2.Controls.Add(Me.RInTime2)
        Me.GroupBox2.Controls.Add(Me.RInDate2)
        Me.GroupBox2.Controls.Add(Me.ROutDate2)
        Me.GroupBox2.Controls.Add(Me.ROutTime1)
        Me.GroupBox2.Controls.Add(Me.RInTime1)
        Me.GroupBox2.Controls.Add(Me.RInDate1)
        Me.GroupBox2.Controls.Add(Me.ROutDate1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.T_OrderNo)
        Me.GroupBox2.Controls.Add(Me.时间控件)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(776, 104)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        '
        'B_Customer
        '
        Me.B_Customer.EditValue = ""
        Me.B_Customer.Location = New System.Drawing.Point(574, 31)
        Me.B_Customer.Name = "B_Customer"
        Me.B_Customer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Customer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_Customer.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Customer.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Customer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Customer.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Customer.Properties.ReadOnly = True
        Me.B_Customer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_Customer.Size = New System.Drawing.Size(194, 21)
        Me.B_Customer.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(514, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 354
        Me.Label8.Text = "货主名称："
        '
        'T_billno
        '
        Me.T_billno.EditValue = ""
        Me.T_billno.Location = New System.Drawing.Point(444, 10)
        Me.T_billno.Name = "T_billno"
        Me.T_billno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_billno.Size = New System.Drawing.Size(131, 21)
        Me.T_billno.TabIndex = 2
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(396, 15)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 16)
        Me.Label38.TabIndex = 353
        Me.Label38.Text = "委托号："
        '
        'B_Person
        '
        Me.B_Person.EditValue = ""
        Me.B_Person.Location = New System.Drawing.Point(444, 32)
        Me.B_Person.Name = "B_Person"
        Me.B_Person.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Person.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_Person.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Person.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Person.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Person.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Person.Size = New System.Drawing.Size(70, 21)
        Me.B_Person.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(396, 37)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 16)
        Me.Label21.TabIndex = 350
        Me.Label21.Text = "销售人："
        '
        'MoveTime1
        '
        Me.MoveTime1.EditValue = New Date(CType(0, Long))
        Me.MoveTime1.Location = New System.Drawing.Point(170, 76)
        Me.MoveTime1.Name = "MoveTime1"
        Me.MoveTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.MoveTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveTime1.Properties.UseCtrlIncrement = False
        Me.MoveTime1.Size = New System.Drawing.Size(68, 21)
        Me.MoveTime1.TabIndex = 24
        '
        'MoveDate1
        '
        Me.MoveDate1.EditValue = ""
        Me.MoveDate1.Location = New System.Drawing.Point(88, 76)
        Me.MoveDate1.Name = "MoveDate1"
        Me.MoveDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MoveDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveDate1.Size = New System.Drawing.Size(84, 21)
        Me.MoveDate1.TabIndex = 23
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.Location = New System.Drawing.Point(238, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(8, 16)
        Me.Label4.TabIndex = 279
        Me.Label4.Text = "-------"
        '
        'MoveTime2
        '
        Me.MoveTime2.EditValue = New Date(CType(0, Long))
        Me.MoveTime2.Location = New System.Drawing.Point(328, 76)
        Me.MoveTime2.Name = "MoveTime2"
        Me.MoveTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.MoveTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveTime2.Properties.UseCtrlIncrement = False
        Me.MoveTime2.Size = New System.Drawing.Size(68, 21)
        Me.MoveTime2.TabIndex = 26
        '
        'MoveDate2
        '
        Me.MoveDate2.EditValue = ""
        Me.MoveDate2.Location = New System.Drawing.Point(246, 76)
        Me.MoveDate2.Name = "MoveDate2"
        Me.MoveDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MoveDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveDate2.Size = New System.Drawing.Size(84, 21)
        Me.MoveDate2.TabIndex = 25
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_Count)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.B_Clear)
        Me.GroupBox1.Controls.Add(Me.B_Exit)
        Me.GroupBox1.Controls.Add(Me.B_OutAttemper)
        Me.GroupBox1.Controls.Add(Me.B_Search)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 99)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(776, 38)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        '
        'T_Count
        '
        Me.T_Count.Location = New System.Drawing.Point(56, 16)
        Me.T_Count.Name = "T_Count"
        Me.T_Count.Size = New System.Drawing.Size(56, 16)
        Me.T_Count.TabIndex = 41
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(4, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 16)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "总票数："
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(408, 8)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(60, 25)
        Me.B_Clear.TabIndex = 32
        Me.B_Clear.Text = "清除"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(488, 8)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 33
        Me.B_Exit.Text = "退出"
        '
        'B_OutAttemper
        '
        Me.B_OutAttemper.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_OutAttemper.Appearance.Options.UseForeColor = True
        Me.B_OutAttemper.Location = New System.Drawing.Point(328, 8)
        Me.B_OutAttemper.LookAndFeel.SkinName = "Money Twins"
        Me.B_OutAttemper.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OutAttemper.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OutAttemper.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OutAttemper.Name = "B_OutAttemper"
        Me.B_OutAttemper.Size = New System.Drawing.Size(64, 25)
        Me.B_OutAttemper.TabIndex = 31
        Me.B_OutAttemper.Text = "出库调度"
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(248, 8)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(60, 25)
        Me.B_Search.TabIndex = 30
        Me.B_Search.Text = "查询"
        '
        'DataGrid1
        '
        Me.DataGrid1.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGrid1.BackColor = System.Drawing.Color.White
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGrid1.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid1.CaptionVisible = False
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(4, 137)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(776, 351)
        Me.DataGrid1.TabIndex = 9
        '
        'FormOutSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(783, 493)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormOutSearch"
        Me.Text = "出库查询"
        CType(Me.t_MovePerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_InPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_MoveNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_InNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_MoveFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Inflag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ROutTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RInTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RInDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ROutDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ROutTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RInTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RInDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ROutDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Person.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
