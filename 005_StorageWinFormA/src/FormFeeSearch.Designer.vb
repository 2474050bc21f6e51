Imports StorageCommonA

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FormFeeSearch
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

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Enter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_FeeType As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents T_billno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents T_AccountNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents t_overDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents t_overDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents t_overperson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents t_checkPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents t_AuditingPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents t_overno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t_checkNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t_AuditingNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t_checkDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents t_Auditingdate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents t_Auditingdate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents C_overflag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents C_checkflag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents C_Auditingflag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents t_signdate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents t_checkDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents t_signdate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents t_signPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents t_signno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents C_signTag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents B_FeeObject As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents B_InputPerson As DevExpress.XtraEditors.ButtonEdit

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Enter = New DevExpress.XtraEditors.SimpleButton
        Me.B_FeeType = New DevExpress.XtraEditors.ButtonEdit
        Me.T_billno = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.t_overDate2 = New DevExpress.XtraEditors.DateEdit
        Me.t_overDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.t_overperson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.t_checkPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.t_AuditingPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.t_overno = New DevExpress.XtraEditors.TextEdit
        Me.t_checkNo = New DevExpress.XtraEditors.TextEdit
        Me.t_AuditingNo = New DevExpress.XtraEditors.TextEdit
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.t_checkDate2 = New DevExpress.XtraEditors.DateEdit
        Me.t_checkDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.T_AccountNo = New DevExpress.XtraEditors.TextEdit
        Me.t_Auditingdate2 = New DevExpress.XtraEditors.DateEdit
        Me.t_Auditingdate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.C_overflag = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.C_checkflag = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.C_Auditingflag = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.时间控件 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.B_InputPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.B_FeeObject = New DevExpress.XtraEditors.ButtonEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.t_signdate2 = New DevExpress.XtraEditors.DateEdit
        Me.t_signdate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.t_signPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.t_signno = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.C_signTag = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        CType(Me.B_FeeType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_overDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_overDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_overperson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_checkPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_AuditingPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_overno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_checkNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_AuditingNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_checkDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_checkDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_AccountNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Auditingdate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Auditingdate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_overflag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_checkflag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Auditingflag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.B_InputPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_FeeObject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_signdate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_signdate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_signPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_signno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_signTag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_exit)
        Me.GroupBox2.Controls.Add(Me.B_Clear)
        Me.GroupBox2.Controls.Add(Me.B_Enter)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(676, 38)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'B_exit
        '
        Me.B_exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_exit.Appearance.Options.UseForeColor = True
        Me.B_exit.Location = New System.Drawing.Point(424, 8)
        Me.B_exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_exit.Name = "B_exit"
        Me.B_exit.Size = New System.Drawing.Size(60, 25)
        Me.B_exit.TabIndex = 26
        Me.B_exit.Text = "退出"
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(344, 8)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(60, 25)
        Me.B_Clear.TabIndex = 25
        Me.B_Clear.Text = "清除"
        '
        'B_Enter
        '
        Me.B_Enter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Enter.Appearance.Options.UseForeColor = True
        Me.B_Enter.Location = New System.Drawing.Point(264, 8)
        Me.B_Enter.LookAndFeel.SkinName = "Money Twins"
        Me.B_Enter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Enter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Enter.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Enter.Name = "B_Enter"
        Me.B_Enter.Size = New System.Drawing.Size(60, 25)
        Me.B_Enter.TabIndex = 24
        Me.B_Enter.Text = "查询"
        '
        'B_FeeType
        '
        Me.B_FeeType.EditValue = ""
        Me.B_FeeType.Location = New System.Drawing.Point(448, 10)
        Me.B_FeeType.Name = "B_FeeType"
        Me.B_FeeType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_FeeType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_FeeType.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_FeeType.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_FeeType.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_FeeType.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_FeeType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.B_FeeType.Size = New System.Drawing.Size(74, 21)
        Me.B_FeeType.TabIndex = 3
        '
        'T_billno
        '
        Me.T_billno.EditValue = ""
        Me.T_billno.Location = New System.Drawing.Point(198, 10)
        Me.T_billno.Name = "T_billno"
        Me.T_billno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_billno.Size = New System.Drawing.Size(58, 21)
        Me.T_billno.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label13.Location = New System.Drawing.Point(385, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 211
        Me.Label13.Text = "费用类型："
        '
        't_overDate2
        '
        Me.t_overDate2.EditValue = ""
        Me.t_overDate2.Location = New System.Drawing.Point(162, 98)
        Me.t_overDate2.Name = "t_overDate2"
        Me.t_overDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_overDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_overDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_overDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_overDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_overDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_overDate2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.t_overDate2.Size = New System.Drawing.Size(84, 21)
        Me.t_overDate2.TabIndex = 20
        '
        't_overDate1
        '
        Me.t_overDate1.EditValue = ""
        Me.t_overDate1.Location = New System.Drawing.Point(64, 98)
        Me.t_overDate1.Name = "t_overDate1"
        Me.t_overDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_overDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_overDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_overDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_overDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_overDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_overDate1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.t_overDate1.Size = New System.Drawing.Size(84, 21)
        Me.t_overDate1.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label10.Location = New System.Drawing.Point(147, 103)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 16)
        Me.Label10.TabIndex = 208
        Me.Label10.Text = "到"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label12.Location = New System.Drawing.Point(4, 103)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 207
        Me.Label12.Text = "销帐日期："
        '
        't_overperson
        '
        Me.t_overperson.EditValue = ""
        Me.t_overperson.Location = New System.Drawing.Point(296, 98)
        Me.t_overperson.Name = "t_overperson"
        Me.t_overperson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_overperson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.t_overperson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_overperson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_overperson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_overperson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_overperson.Size = New System.Drawing.Size(82, 21)
        Me.t_overperson.TabIndex = 21
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.Location = New System.Drawing.Point(248, 102)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 16)
        Me.Label18.TabIndex = 205
        Me.Label18.Text = "销帐人："
        '
        't_checkPerson
        '
        Me.t_checkPerson.EditValue = ""
        Me.t_checkPerson.Location = New System.Drawing.Point(296, 54)
        Me.t_checkPerson.Name = "t_checkPerson"
        Me.t_checkPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_checkPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.t_checkPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_checkPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_checkPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_checkPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_checkPerson.Size = New System.Drawing.Size(82, 21)
        Me.t_checkPerson.TabIndex = 16
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label17.Location = New System.Drawing.Point(248, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 16)
        Me.Label17.TabIndex = 202
        Me.Label17.Text = "对帐人："
        '
        't_AuditingPerson
        '
        Me.t_AuditingPerson.EditValue = ""
        Me.t_AuditingPerson.Location = New System.Drawing.Point(296, 32)
        Me.t_AuditingPerson.Name = "t_AuditingPerson"
        Me.t_AuditingPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_AuditingPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.t_AuditingPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_AuditingPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_AuditingPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_AuditingPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_AuditingPerson.Size = New System.Drawing.Size(81, 21)
        Me.t_AuditingPerson.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label11.Location = New System.Drawing.Point(248, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 198
        Me.Label11.Text = "审核人："
        '
        't_overno
        '
        Me.t_overno.EditValue = ""
        Me.t_overno.Location = New System.Drawing.Point(428, 98)
        Me.t_overno.Name = "t_overno"
        Me.t_overno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_overno.Size = New System.Drawing.Size(90, 21)
        Me.t_overno.TabIndex = 22
        '
        't_checkNo
        '
        Me.t_checkNo.EditValue = ""
        Me.t_checkNo.Location = New System.Drawing.Point(428, 54)
        Me.t_checkNo.Name = "t_checkNo"
        Me.t_checkNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_checkNo.Size = New System.Drawing.Size(90, 21)
        Me.t_checkNo.TabIndex = 17
        '
        't_AuditingNo
        '
        Me.t_AuditingNo.EditValue = ""
        Me.t_AuditingNo.Location = New System.Drawing.Point(428, 32)
        Me.t_AuditingNo.Name = "t_AuditingNo"
        Me.t_AuditingNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_AuditingNo.Size = New System.Drawing.Size(90, 21)
        Me.t_AuditingNo.TabIndex = 7
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label28.Location = New System.Drawing.Point(380, 102)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(56, 16)
        Me.Label28.TabIndex = 191
        Me.Label28.Text = "销帐号："
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.Location = New System.Drawing.Point(380, 58)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 16)
        Me.Label27.TabIndex = 190
        Me.Label27.Text = "对帐号："
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label25.Location = New System.Drawing.Point(380, 38)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 16)
        Me.Label25.TabIndex = 188
        Me.Label25.Text = "审核号："
        '
        't_checkDate2
        '
        Me.t_checkDate2.EditValue = ""
        Me.t_checkDate2.Location = New System.Drawing.Point(162, 54)
        Me.t_checkDate2.Name = "t_checkDate2"
        Me.t_checkDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_checkDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_checkDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_checkDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_checkDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_checkDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_checkDate2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.t_checkDate2.Size = New System.Drawing.Size(84, 21)
        Me.t_checkDate2.TabIndex = 15
        '
        't_checkDate1
        '
        Me.t_checkDate1.EditValue = ""
        Me.t_checkDate1.Location = New System.Drawing.Point(64, 54)
        Me.t_checkDate1.Name = "t_checkDate1"
        Me.t_checkDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_checkDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_checkDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_checkDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_checkDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_checkDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_checkDate1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.t_checkDate1.Size = New System.Drawing.Size(84, 21)
        Me.t_checkDate1.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.Location = New System.Drawing.Point(147, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 16)
        Me.Label8.TabIndex = 185
        Me.Label8.Text = "到"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.Location = New System.Drawing.Point(4, 58)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 184
        Me.Label9.Text = "对帐日期："
        '
        'T_AccountNo
        '
        Me.T_AccountNo.EditValue = ""
        Me.T_AccountNo.Location = New System.Drawing.Point(64, 10)
        Me.T_AccountNo.Name = "T_AccountNo"
        Me.T_AccountNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_AccountNo.Size = New System.Drawing.Size(84, 21)
        Me.T_AccountNo.TabIndex = 1
        '
        't_Auditingdate2
        '
        Me.t_Auditingdate2.EditValue = ""
        Me.t_Auditingdate2.Location = New System.Drawing.Point(162, 32)
        Me.t_Auditingdate2.Name = "t_Auditingdate2"
        Me.t_Auditingdate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_Auditingdate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_Auditingdate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_Auditingdate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_Auditingdate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_Auditingdate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_Auditingdate2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.t_Auditingdate2.Size = New System.Drawing.Size(84, 21)
        Me.t_Auditingdate2.TabIndex = 5
        '
        't_Auditingdate1
        '
        Me.t_Auditingdate1.EditValue = ""
        Me.t_Auditingdate1.Location = New System.Drawing.Point(64, 32)
        Me.t_Auditingdate1.Name = "t_Auditingdate1"
        Me.t_Auditingdate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_Auditingdate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_Auditingdate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_Auditingdate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_Auditingdate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_Auditingdate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_Auditingdate1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.t_Auditingdate1.Size = New System.Drawing.Size(84, 21)
        Me.t_Auditingdate1.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.Location = New System.Drawing.Point(147, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.TabIndex = 176
        Me.Label7.Text = "到"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.Location = New System.Drawing.Point(4, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 175
        Me.Label6.Text = "审核日期："
        '
        'C_overflag
        '
        Me.C_overflag.EditValue = ""
        Me.C_overflag.Location = New System.Drawing.Point(582, 98)
        Me.C_overflag.Name = "C_overflag"
        Me.C_overflag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_overflag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_overflag.Properties.Items.AddRange(New Object() {"", "0/未销帐 ", "1/已销帐"})
        Me.C_overflag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_overflag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_overflag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_overflag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_overflag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.C_overflag.Size = New System.Drawing.Size(90, 21)
        Me.C_overflag.TabIndex = 23
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Location = New System.Drawing.Point(522, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 173
        Me.Label3.Text = "销帐状态："
        '
        'C_checkflag
        '
        Me.C_checkflag.EditValue = ""
        Me.C_checkflag.Location = New System.Drawing.Point(582, 54)
        Me.C_checkflag.Name = "C_checkflag"
        Me.C_checkflag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_checkflag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_checkflag.Properties.Items.AddRange(New Object() {"", "0/未对帐", "1/已对帐"})
        Me.C_checkflag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_checkflag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_checkflag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_checkflag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_checkflag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.C_checkflag.Size = New System.Drawing.Size(90, 21)
        Me.C_checkflag.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Location = New System.Drawing.Point(521, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 171
        Me.Label2.Text = "对帐状态："
        '
        'C_Auditingflag
        '
        Me.C_Auditingflag.EditValue = ""
        Me.C_Auditingflag.Location = New System.Drawing.Point(582, 32)
        Me.C_Auditingflag.Name = "C_Auditingflag"
        Me.C_Auditingflag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_Auditingflag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_Auditingflag.Properties.Items.AddRange(New Object() {"", "0/未审核", "1/已审核"})
        Me.C_Auditingflag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_Auditingflag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_Auditingflag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_Auditingflag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_Auditingflag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.C_Auditingflag.Size = New System.Drawing.Size(90, 21)
        Me.C_Auditingflag.TabIndex = 8
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label33.Location = New System.Drawing.Point(520, 37)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 16)
        Me.Label33.TabIndex = 167
        Me.Label33.Text = "审核状态："
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label38.Location = New System.Drawing.Point(150, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 16)
        Me.Label38.TabIndex = 165
        Me.Label38.Text = "委托号："
        '
        '时间控件
        '
        Me.时间控件.BackColor = System.Drawing.Color.LightSteelBlue
        Me.时间控件.Location = New System.Drawing.Point(4, 16)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(68, 16)
        Me.时间控件.TabIndex = 163
        Me.时间控件.Text = "帐 单 号："
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox1.Controls.Add(Me.B_InputPerson)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.B_FeeObject)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.t_signdate2)
        Me.GroupBox1.Controls.Add(Me.t_signdate1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.t_signPerson)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.t_signno)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.C_signTag)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.T_billno)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.t_overDate2)
        Me.GroupBox1.Controls.Add(Me.t_overDate1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.t_overperson)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.t_checkPerson)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.t_AuditingPerson)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.t_overno)
        Me.GroupBox1.Controls.Add(Me.t_checkNo)
        Me.GroupBox1.Controls.Add(Me.t_AuditingNo)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.t_checkDate2)
        Me.GroupBox1.Controls.Add(Me.t_checkDate1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.T_AccountNo)
        Me.GroupBox1.Controls.Add(Me.t_Auditingdate2)
        Me.GroupBox1.Controls.Add(Me.t_Auditingdate1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.C_overflag)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.C_checkflag)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.C_Auditingflag)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(676, 125)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "查询条件"
        '
        'B_InputPerson
        '
        Me.B_InputPerson.EditValue = ""
        Me.B_InputPerson.Location = New System.Drawing.Point(304, 10)
        Me.B_InputPerson.Name = "B_InputPerson"
        Me.B_InputPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_InputPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_InputPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_InputPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InputPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InputPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InputPerson.Size = New System.Drawing.Size(82, 21)
        Me.B_InputPerson.TabIndex = 253
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label19.Location = New System.Drawing.Point(257, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 16)
        Me.Label19.TabIndex = 254
        Me.Label19.Text = "录单人："
        '
        'B_FeeObject
        '
        Me.B_FeeObject.EditValue = ""
        Me.B_FeeObject.Location = New System.Drawing.Point(582, 10)
        Me.B_FeeObject.Name = "B_FeeObject"
        Me.B_FeeObject.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_FeeObject.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_FeeObject.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_FeeObject.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_FeeObject.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_FeeObject.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_FeeObject.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.B_FeeObject.Size = New System.Drawing.Size(90, 21)
        Me.B_FeeObject.TabIndex = 251
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(520, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 16)
        Me.Label16.TabIndex = 252
        Me.Label16.Text = "费用对象："
        '
        't_signdate2
        '
        Me.t_signdate2.EditValue = ""
        Me.t_signdate2.Location = New System.Drawing.Point(162, 76)
        Me.t_signdate2.Name = "t_signdate2"
        Me.t_signdate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_signdate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_signdate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_signdate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_signdate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_signdate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_signdate2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.t_signdate2.Size = New System.Drawing.Size(84, 21)
        Me.t_signdate2.TabIndex = 213
        '
        't_signdate1
        '
        Me.t_signdate1.EditValue = ""
        Me.t_signdate1.Location = New System.Drawing.Point(64, 76)
        Me.t_signdate1.Name = "t_signdate1"
        Me.t_signdate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_signdate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_signdate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_signdate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_signdate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_signdate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_signdate1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.t_signdate1.Size = New System.Drawing.Size(84, 21)
        Me.t_signdate1.TabIndex = 212
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Location = New System.Drawing.Point(147, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 221
        Me.Label1.Text = "到"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.Location = New System.Drawing.Point(4, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 220
        Me.Label4.Text = "签字日期："
        '
        't_signPerson
        '
        Me.t_signPerson.EditValue = ""
        Me.t_signPerson.Location = New System.Drawing.Point(296, 76)
        Me.t_signPerson.Name = "t_signPerson"
        Me.t_signPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_signPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.t_signPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_signPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_signPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_signPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_signPerson.Size = New System.Drawing.Size(82, 21)
        Me.t_signPerson.TabIndex = 214
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Location = New System.Drawing.Point(248, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 219
        Me.Label5.Text = "签字人："
        '
        't_signno
        '
        Me.t_signno.EditValue = ""
        Me.t_signno.Location = New System.Drawing.Point(428, 76)
        Me.t_signno.Name = "t_signno"
        Me.t_signno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_signno.Size = New System.Drawing.Size(90, 21)
        Me.t_signno.TabIndex = 215
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label14.Location = New System.Drawing.Point(380, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 16)
        Me.Label14.TabIndex = 218
        Me.Label14.Text = "签字号："
        '
        'C_signTag
        '
        Me.C_signTag.EditValue = ""
        Me.C_signTag.Location = New System.Drawing.Point(582, 76)
        Me.C_signTag.Name = "C_signTag"
        Me.C_signTag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_signTag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_signTag.Properties.Items.AddRange(New Object() {"", "0/未签字 ", "1/已签字"})
        Me.C_signTag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_signTag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_signTag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_signTag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_signTag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.C_signTag.Size = New System.Drawing.Size(90, 21)
        Me.C_signTag.TabIndex = 216
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label15.Location = New System.Drawing.Point(521, 82)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 16)
        Me.Label15.TabIndex = 217
        Me.Label15.Text = "签字状态："
        '
        'FormFeeSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(681, 159)
        Me.Controls.Add(Me.B_FeeType)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormFeeSearch"
        Me.Text = "费用查询"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.B_FeeType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_overDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_overDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_overperson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_checkPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_AuditingPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_overno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_checkNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_AuditingNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_checkDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_checkDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_AccountNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Auditingdate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Auditingdate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_overflag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_checkflag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Auditingflag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.B_InputPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_FeeObject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_signdate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_signdate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_signPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_signno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_signTag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
