<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FormGoodsSearch
    Inherits StorageCommonA.FormCss

    'Form 重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '为 Windows 窗体设计器的必需
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents T_GoodsName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents MoveTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents MoveDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents MoveTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents t_MoveNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t_InNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents C_MoveFlag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents C_Inflag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents InTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TimeEdit5 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TimeEdit6 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TimeEdit7 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents DateEdit7 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TimeEdit8 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents DateEdit5 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents B_InCheckPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents T_InCheckNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents B_InCheckState As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents B_OutCheckPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents B_OutCheckNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents B_OutCheckState As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents B_OutPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents T_OutNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents B_OutState As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TimeEdit1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TimeEdit2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents B_MovePerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents B_InPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents B_GoodsType As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents T_BillNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents B_Storage As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents InDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents MoveDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit6 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit8 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents T_OrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents 时间控件 As System.Windows.Forms.Label

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DateEdit8 = New DevExpress.XtraEditors.DateEdit
        Me.DateEdit6 = New DevExpress.XtraEditors.DateEdit
        Me.MoveDate2 = New DevExpress.XtraEditors.DateEdit
        Me.InDate2 = New DevExpress.XtraEditors.DateEdit
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit
        Me.B_Storage = New DevExpress.XtraEditors.ButtonEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TimeEdit1 = New DevExpress.XtraEditors.TimeEdit
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit
        Me.Label31 = New System.Windows.Forms.Label
        Me.TimeEdit2 = New DevExpress.XtraEditors.TimeEdit
        Me.B_InCheckPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label34 = New System.Windows.Forms.Label
        Me.T_InCheckNo = New DevExpress.XtraEditors.TextEdit
        Me.Label36 = New System.Windows.Forms.Label
        Me.B_InCheckState = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.DateEdit5 = New DevExpress.XtraEditors.DateEdit
        Me.Label46 = New System.Windows.Forms.Label
        Me.TimeEdit5 = New DevExpress.XtraEditors.TimeEdit
        Me.Label43 = New System.Windows.Forms.Label
        Me.TimeEdit6 = New DevExpress.XtraEditors.TimeEdit
        Me.B_OutCheckPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label44 = New System.Windows.Forms.Label
        Me.B_OutCheckNo = New DevExpress.XtraEditors.TextEdit
        Me.Label45 = New System.Windows.Forms.Label
        Me.B_OutCheckState = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label47 = New System.Windows.Forms.Label
        Me.TimeEdit7 = New DevExpress.XtraEditors.TimeEdit
        Me.DateEdit7 = New DevExpress.XtraEditors.DateEdit
        Me.Label48 = New System.Windows.Forms.Label
        Me.TimeEdit8 = New DevExpress.XtraEditors.TimeEdit
        Me.B_OutPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label49 = New System.Windows.Forms.Label
        Me.T_OutNo = New DevExpress.XtraEditors.TextEdit
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.B_OutState = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label52 = New System.Windows.Forms.Label
        Me.MoveTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.MoveDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.MoveTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.B_MovePerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.B_InPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.t_MoveNo = New DevExpress.XtraEditors.TextEdit
        Me.t_InNo = New DevExpress.XtraEditors.TextEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.C_MoveFlag = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.C_Inflag = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.InTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.InTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.InDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.B_GoodsType = New DevExpress.XtraEditors.ButtonEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.T_GoodsName = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.T_BillNo = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton
        Me.T_OrderNo = New DevExpress.XtraEditors.TextEdit
        Me.时间控件 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.DateEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Storage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_InCheckPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_InCheckNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_InCheckState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_OutCheckPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_OutCheckNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_OutCheckState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_OutPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_OutNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_OutState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_MovePerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_InPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_MoveNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_InNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_MoveFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Inflag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_GoodsType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_BillNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_OrderNo)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Controls.Add(Me.DateEdit8)
        Me.GroupBox1.Controls.Add(Me.DateEdit6)
        Me.GroupBox1.Controls.Add(Me.MoveDate2)
        Me.GroupBox1.Controls.Add(Me.InDate2)
        Me.GroupBox1.Controls.Add(Me.DateEdit2)
        Me.GroupBox1.Controls.Add(Me.B_Storage)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TimeEdit1)
        Me.GroupBox1.Controls.Add(Me.DateEdit1)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.TimeEdit2)
        Me.GroupBox1.Controls.Add(Me.B_InCheckPerson)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.T_InCheckNo)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.B_InCheckState)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.DateEdit5)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.TimeEdit5)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.TimeEdit6)
        Me.GroupBox1.Controls.Add(Me.B_OutCheckPerson)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.B_OutCheckNo)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.B_OutCheckState)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.TimeEdit7)
        Me.GroupBox1.Controls.Add(Me.DateEdit7)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.TimeEdit8)
        Me.GroupBox1.Controls.Add(Me.B_OutPerson)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.T_OutNo)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.B_OutState)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.MoveTime1)
        Me.GroupBox1.Controls.Add(Me.MoveDate1)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.MoveTime2)
        Me.GroupBox1.Controls.Add(Me.B_MovePerson)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.B_InPerson)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.t_MoveNo)
        Me.GroupBox1.Controls.Add(Me.t_InNo)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.C_MoveFlag)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.C_Inflag)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.InTime2)
        Me.GroupBox1.Controls.Add(Me.InTime1)
        Me.GroupBox1.Controls.Add(Me.InDate1)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.B_GoodsType)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.T_GoodsName)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.T_BillNo)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(816, 148)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'DateEdit8
        '
        Me.DateEdit8.EditValue = ""
        Me.DateEdit8.Location = New System.Drawing.Point(256, 120)
        Me.DateEdit8.Name = "DateEdit8"
        Me.DateEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit8.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit8.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit8.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit8.TabIndex = 50
        '
        'DateEdit6
        '
        Me.DateEdit6.EditValue = ""
        Me.DateEdit6.Location = New System.Drawing.Point(256, 98)
        Me.DateEdit6.Name = "DateEdit6"
        Me.DateEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit6.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit6.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit6.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit6.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit6.TabIndex = 43
        '
        'MoveDate2
        '
        Me.MoveDate2.EditValue = ""
        Me.MoveDate2.Location = New System.Drawing.Point(256, 76)
        Me.MoveDate2.Name = "MoveDate2"
        Me.MoveDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MoveDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveDate2.Size = New System.Drawing.Size(84, 21)
        Me.MoveDate2.TabIndex = 36
        '
        'InDate2
        '
        Me.InDate2.EditValue = ""
        Me.InDate2.Location = New System.Drawing.Point(256, 54)
        Me.InDate2.Name = "InDate2"
        Me.InDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InDate2.Size = New System.Drawing.Size(84, 21)
        Me.InDate2.TabIndex = 22
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = ""
        Me.DateEdit2.Location = New System.Drawing.Point(256, 32)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit2.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit2.TabIndex = 15
        '
        'B_Storage
        '
        Me.B_Storage.EditValue = ""
        Me.B_Storage.Location = New System.Drawing.Point(385, 10)
        Me.B_Storage.Name = "B_Storage"
        Me.B_Storage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Storage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_Storage.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Storage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Storage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Storage.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Storage.Size = New System.Drawing.Size(96, 21)
        Me.B_Storage.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(321, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 461
        Me.Label1.Text = "托 盘 号："
        '
        'TimeEdit1
        '
        Me.TimeEdit1.EditValue = New Date(CType(0, Long))
        Me.TimeEdit1.Location = New System.Drawing.Point(170, 32)
        Me.TimeEdit1.Name = "TimeEdit1"
        Me.TimeEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit1.Properties.UseCtrlIncrement = False
        Me.TimeEdit1.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit1.TabIndex = 14
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = ""
        Me.DateEdit1.Location = New System.Drawing.Point(88, 32)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit1.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit1.TabIndex = 13
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label31.Location = New System.Drawing.Point(240, 38)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 16)
        Me.Label31.TabIndex = 382
        Me.Label31.Text = "到"
        '
        'TimeEdit2
        '
        Me.TimeEdit2.EditValue = New Date(CType(0, Long))
        Me.TimeEdit2.Location = New System.Drawing.Point(338, 32)
        Me.TimeEdit2.Name = "TimeEdit2"
        Me.TimeEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit2.Properties.UseCtrlIncrement = False
        Me.TimeEdit2.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit2.TabIndex = 16
        '
        'B_InCheckPerson
        '
        Me.B_InCheckPerson.EditValue = ""
        Me.B_InCheckPerson.Location = New System.Drawing.Point(456, 32)
        Me.B_InCheckPerson.Name = "B_InCheckPerson"
        Me.B_InCheckPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_InCheckPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_InCheckPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_InCheckPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InCheckPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InCheckPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InCheckPerson.Size = New System.Drawing.Size(80, 21)
        Me.B_InCheckPerson.TabIndex = 17
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label34.Location = New System.Drawing.Point(408, 37)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(56, 16)
        Me.Label34.TabIndex = 378
        Me.Label34.Text = "检验人："
        '
        'T_InCheckNo
        '
        Me.T_InCheckNo.EditValue = ""
        Me.T_InCheckNo.Location = New System.Drawing.Point(584, 32)
        Me.T_InCheckNo.Name = "T_InCheckNo"
        Me.T_InCheckNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_InCheckNo.Size = New System.Drawing.Size(72, 21)
        Me.T_InCheckNo.TabIndex = 18
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label36.Location = New System.Drawing.Point(536, 37)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 16)
        Me.Label36.TabIndex = 376
        Me.Label36.Text = "检验号："
        '
        'B_InCheckState
        '
        Me.B_InCheckState.EditValue = ""
        Me.B_InCheckState.Location = New System.Drawing.Point(720, 32)
        Me.B_InCheckState.Name = "B_InCheckState"
        Me.B_InCheckState.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_InCheckState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.B_InCheckState.Properties.Items.AddRange(New Object() {"", "0/未入库检验", "1/已入库检验", "2/入库检验未通过"})
        Me.B_InCheckState.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_InCheckState.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InCheckState.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InCheckState.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InCheckState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_InCheckState.Size = New System.Drawing.Size(85, 21)
        Me.B_InCheckState.TabIndex = 19
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label40.Location = New System.Drawing.Point(656, 37)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(72, 16)
        Me.Label40.TabIndex = 374
        Me.Label40.Text = "检验状态："
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(2, 36)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(96, 16)
        Me.Label42.TabIndex = 370
        Me.Label42.Text = "入库检验时间："
        '
        'DateEdit5
        '
        Me.DateEdit5.EditValue = ""
        Me.DateEdit5.Location = New System.Drawing.Point(88, 98)
        Me.DateEdit5.Name = "DateEdit5"
        Me.DateEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit5.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit5.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit5.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit5.TabIndex = 41
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label46.Location = New System.Drawing.Point(2, 103)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 16)
        Me.Label46.TabIndex = 366
        Me.Label46.Text = "出库检验时间："
        '
        'TimeEdit5
        '
        Me.TimeEdit5.EditValue = New Date(CType(0, Long))
        Me.TimeEdit5.Location = New System.Drawing.Point(170, 98)
        Me.TimeEdit5.Name = "TimeEdit5"
        Me.TimeEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit5.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit5.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit5.Properties.UseCtrlIncrement = False
        Me.TimeEdit5.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit5.TabIndex = 42
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label43.Location = New System.Drawing.Point(240, 104)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 16)
        Me.Label43.TabIndex = 363
        Me.Label43.Text = "到"
        '
        'TimeEdit6
        '
        Me.TimeEdit6.EditValue = New Date(CType(0, Long))
        Me.TimeEdit6.Location = New System.Drawing.Point(338, 98)
        Me.TimeEdit6.Name = "TimeEdit6"
        Me.TimeEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit6.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit6.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit6.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit6.Properties.UseCtrlIncrement = False
        Me.TimeEdit6.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit6.TabIndex = 44
        '
        'B_OutCheckPerson
        '
        Me.B_OutCheckPerson.EditValue = ""
        Me.B_OutCheckPerson.Location = New System.Drawing.Point(456, 98)
        Me.B_OutCheckPerson.Name = "B_OutCheckPerson"
        Me.B_OutCheckPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutCheckPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_OutCheckPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_OutCheckPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OutCheckPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OutCheckPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OutCheckPerson.Size = New System.Drawing.Size(80, 21)
        Me.B_OutCheckPerson.TabIndex = 45
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label44.Location = New System.Drawing.Point(408, 103)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(56, 16)
        Me.Label44.TabIndex = 359
        Me.Label44.Text = "检验人："
        '
        'B_OutCheckNo
        '
        Me.B_OutCheckNo.EditValue = ""
        Me.B_OutCheckNo.Location = New System.Drawing.Point(584, 98)
        Me.B_OutCheckNo.Name = "B_OutCheckNo"
        Me.B_OutCheckNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutCheckNo.Size = New System.Drawing.Size(72, 21)
        Me.B_OutCheckNo.TabIndex = 46
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label45.Location = New System.Drawing.Point(536, 103)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(56, 16)
        Me.Label45.TabIndex = 357
        Me.Label45.Text = "检验号："
        '
        'B_OutCheckState
        '
        Me.B_OutCheckState.EditValue = ""
        Me.B_OutCheckState.Location = New System.Drawing.Point(720, 98)
        Me.B_OutCheckState.Name = "B_OutCheckState"
        Me.B_OutCheckState.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutCheckState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.B_OutCheckState.Properties.Items.AddRange(New Object() {"", "0/未出库检验", "1/已出库检验", "2/出库检验未通过"})
        Me.B_OutCheckState.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_OutCheckState.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OutCheckState.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OutCheckState.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OutCheckState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_OutCheckState.Size = New System.Drawing.Size(86, 21)
        Me.B_OutCheckState.TabIndex = 47
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label47.Location = New System.Drawing.Point(656, 102)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 16)
        Me.Label47.TabIndex = 354
        Me.Label47.Text = "检验状态："
        '
        'TimeEdit7
        '
        Me.TimeEdit7.EditValue = New Date(CType(0, Long))
        Me.TimeEdit7.Location = New System.Drawing.Point(170, 120)
        Me.TimeEdit7.Name = "TimeEdit7"
        Me.TimeEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit7.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit7.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit7.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit7.Properties.UseCtrlIncrement = False
        Me.TimeEdit7.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit7.TabIndex = 49
        '
        'DateEdit7
        '
        Me.DateEdit7.EditValue = ""
        Me.DateEdit7.Location = New System.Drawing.Point(88, 120)
        Me.DateEdit7.Name = "DateEdit7"
        Me.DateEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit7.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit7.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit7.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit7.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit7.TabIndex = 48
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label48.Location = New System.Drawing.Point(240, 126)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(24, 16)
        Me.Label48.TabIndex = 351
        Me.Label48.Text = "到"
        '
        'TimeEdit8
        '
        Me.TimeEdit8.EditValue = New Date(CType(0, Long))
        Me.TimeEdit8.Location = New System.Drawing.Point(338, 120)
        Me.TimeEdit8.Name = "TimeEdit8"
        Me.TimeEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit8.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit8.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit8.Properties.UseCtrlIncrement = False
        Me.TimeEdit8.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit8.TabIndex = 51
        '
        'B_OutPerson
        '
        Me.B_OutPerson.EditValue = ""
        Me.B_OutPerson.Location = New System.Drawing.Point(456, 120)
        Me.B_OutPerson.Name = "B_OutPerson"
        Me.B_OutPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_OutPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_OutPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OutPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OutPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OutPerson.Size = New System.Drawing.Size(80, 21)
        Me.B_OutPerson.TabIndex = 52
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label49.Location = New System.Drawing.Point(408, 125)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(56, 16)
        Me.Label49.TabIndex = 347
        Me.Label49.Text = "出库人："
        '
        'T_OutNo
        '
        Me.T_OutNo.EditValue = ""
        Me.T_OutNo.Location = New System.Drawing.Point(584, 120)
        Me.T_OutNo.Name = "T_OutNo"
        Me.T_OutNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OutNo.Size = New System.Drawing.Size(72, 21)
        Me.T_OutNo.TabIndex = 53
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label50.Location = New System.Drawing.Point(536, 125)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(56, 16)
        Me.Label50.TabIndex = 345
        Me.Label50.Text = "出库号："
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label51.Location = New System.Drawing.Point(2, 125)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(94, 16)
        Me.Label51.TabIndex = 344
        Me.Label51.Text = "出 库  时 间："
        '
        'B_OutState
        '
        Me.B_OutState.EditValue = ""
        Me.B_OutState.Location = New System.Drawing.Point(720, 120)
        Me.B_OutState.Name = "B_OutState"
        Me.B_OutState.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.B_OutState.Properties.Items.AddRange(New Object() {"", "0/未出库", "1/已出库"})
        Me.B_OutState.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_OutState.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OutState.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OutState.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OutState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_OutState.Size = New System.Drawing.Size(86, 21)
        Me.B_OutState.TabIndex = 54
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label52.Location = New System.Drawing.Point(656, 125)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(72, 16)
        Me.Label52.TabIndex = 342
        Me.Label52.Text = "出库状态："
        '
        'MoveTime1
        '
        Me.MoveTime1.EditValue = New Date(CType(0, Long))
        Me.MoveTime1.Location = New System.Drawing.Point(170, 76)
        Me.MoveTime1.Name = "MoveTime1"
        Me.MoveTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.MoveTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveTime1.Properties.UseCtrlIncrement = False
        Me.MoveTime1.Size = New System.Drawing.Size(70, 21)
        Me.MoveTime1.TabIndex = 35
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
        Me.MoveDate1.TabIndex = 34
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.Location = New System.Drawing.Point(240, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 16)
        Me.Label18.TabIndex = 315
        Me.Label18.Text = "到"
        '
        'MoveTime2
        '
        Me.MoveTime2.EditValue = New Date(CType(0, Long))
        Me.MoveTime2.Location = New System.Drawing.Point(338, 76)
        Me.MoveTime2.Name = "MoveTime2"
        Me.MoveTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.MoveTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveTime2.Properties.UseCtrlIncrement = False
        Me.MoveTime2.Size = New System.Drawing.Size(70, 21)
        Me.MoveTime2.TabIndex = 37
        '
        'B_MovePerson
        '
        Me.B_MovePerson.EditValue = ""
        Me.B_MovePerson.Location = New System.Drawing.Point(456, 76)
        Me.B_MovePerson.Name = "B_MovePerson"
        Me.B_MovePerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_MovePerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_MovePerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_MovePerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_MovePerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_MovePerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_MovePerson.Size = New System.Drawing.Size(80, 21)
        Me.B_MovePerson.TabIndex = 38
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label19.Location = New System.Drawing.Point(408, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 16)
        Me.Label19.TabIndex = 311
        Me.Label19.Text = "移库人："
        '
        'B_InPerson
        '
        Me.B_InPerson.EditValue = ""
        Me.B_InPerson.Location = New System.Drawing.Point(456, 54)
        Me.B_InPerson.Name = "B_InPerson"
        Me.B_InPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_InPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_InPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_InPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InPerson.Size = New System.Drawing.Size(80, 21)
        Me.B_InPerson.TabIndex = 24
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label20.Location = New System.Drawing.Point(408, 59)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 16)
        Me.Label20.TabIndex = 309
        Me.Label20.Text = "入库人："
        '
        't_MoveNo
        '
        Me.t_MoveNo.EditValue = ""
        Me.t_MoveNo.Location = New System.Drawing.Point(584, 76)
        Me.t_MoveNo.Name = "t_MoveNo"
        Me.t_MoveNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_MoveNo.Size = New System.Drawing.Size(72, 21)
        Me.t_MoveNo.TabIndex = 39
        '
        't_InNo
        '
        Me.t_InNo.EditValue = ""
        Me.t_InNo.Location = New System.Drawing.Point(584, 54)
        Me.t_InNo.Name = "t_InNo"
        Me.t_InNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_InNo.Size = New System.Drawing.Size(72, 21)
        Me.t_InNo.TabIndex = 25
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.Location = New System.Drawing.Point(536, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 16)
        Me.Label27.TabIndex = 306
        Me.Label27.Text = "移库号："
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label25.Location = New System.Drawing.Point(536, 59)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 16)
        Me.Label25.TabIndex = 305
        Me.Label25.Text = "入库号："
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label21.Location = New System.Drawing.Point(2, 80)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(94, 16)
        Me.Label21.TabIndex = 304
        Me.Label21.Text = "移 库  时 间："
        '
        'C_MoveFlag
        '
        Me.C_MoveFlag.EditValue = ""
        Me.C_MoveFlag.Location = New System.Drawing.Point(720, 76)
        Me.C_MoveFlag.Name = "C_MoveFlag"
        Me.C_MoveFlag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_MoveFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_MoveFlag.Properties.Items.AddRange(New Object() {"", "0/未移库", "1/已移库"})
        Me.C_MoveFlag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_MoveFlag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_MoveFlag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_MoveFlag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_MoveFlag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.C_MoveFlag.Size = New System.Drawing.Size(86, 21)
        Me.C_MoveFlag.TabIndex = 40
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label24.Location = New System.Drawing.Point(656, 80)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 16)
        Me.Label24.TabIndex = 302
        Me.Label24.Text = "移库状态："
        '
        'C_Inflag
        '
        Me.C_Inflag.EditValue = ""
        Me.C_Inflag.Location = New System.Drawing.Point(720, 54)
        Me.C_Inflag.Name = "C_Inflag"
        Me.C_Inflag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_Inflag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_Inflag.Properties.Items.AddRange(New Object() {"", "0/未入库", "1/已入库"})
        Me.C_Inflag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_Inflag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_Inflag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_Inflag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_Inflag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.C_Inflag.Size = New System.Drawing.Size(86, 21)
        Me.C_Inflag.TabIndex = 26
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label33.Location = New System.Drawing.Point(656, 58)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 16)
        Me.Label33.TabIndex = 300
        Me.Label33.Text = "入库状态："
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label22.Location = New System.Drawing.Point(240, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 16)
        Me.Label22.TabIndex = 299
        Me.Label22.Text = "到"
        '
        'InTime2
        '
        Me.InTime2.EditValue = New Date(CType(0, Long))
        Me.InTime2.Location = New System.Drawing.Point(338, 54)
        Me.InTime2.Name = "InTime2"
        Me.InTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InTime2.Properties.UseCtrlIncrement = False
        Me.InTime2.Size = New System.Drawing.Size(70, 21)
        Me.InTime2.TabIndex = 23
        '
        'InTime1
        '
        Me.InTime1.EditValue = New Date(CType(0, Long))
        Me.InTime1.Location = New System.Drawing.Point(170, 54)
        Me.InTime1.Name = "InTime1"
        Me.InTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InTime1.Properties.UseCtrlIncrement = False
        Me.InTime1.Size = New System.Drawing.Size(70, 21)
        Me.InTime1.TabIndex = 21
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
        Me.InDate1.TabIndex = 20
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(2, 58)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 16)
        Me.Label23.TabIndex = 296
        Me.Label23.Text = "实际入库时间："
        '
        'B_GoodsType
        '
        Me.B_GoodsType.EditValue = ""
        Me.B_GoodsType.Location = New System.Drawing.Point(720, 10)
        Me.B_GoodsType.Name = "B_GoodsType"
        Me.B_GoodsType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_GoodsType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_GoodsType.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_GoodsType.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_GoodsType.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_GoodsType.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_GoodsType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_GoodsType.Size = New System.Drawing.Size(85, 21)
        Me.B_GoodsType.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(656, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 16)
        Me.Label15.TabIndex = 231
        Me.Label15.Text = "货物分类："
        '
        'T_GoodsName
        '
        Me.T_GoodsName.EditValue = ""
        Me.T_GoodsName.Location = New System.Drawing.Point(554, 10)
        Me.T_GoodsName.Name = "T_GoodsName"
        Me.T_GoodsName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsName.Size = New System.Drawing.Size(84, 21)
        Me.T_GoodsName.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(489, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 207
        Me.Label3.Text = "货物名称："
        '
        'T_BillNo
        '
        Me.T_BillNo.EditValue = ""
        Me.T_BillNo.Location = New System.Drawing.Point(88, 10)
        Me.T_BillNo.Name = "T_BillNo"
        Me.T_BillNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_BillNo.Size = New System.Drawing.Size(84, 21)
        Me.T_BillNo.TabIndex = 1
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(2, 14)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(96, 16)
        Me.Label38.TabIndex = 201
        Me.Label38.Text = "委   托   号："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_Clear)
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Search)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(816, 38)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(384, 8)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(60, 25)
        Me.B_Clear.TabIndex = 56
        Me.B_Clear.Text = "清除"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(472, 8)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 57
        Me.B_Exit.Text = "退出"
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(296, 8)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(60, 25)
        Me.B_Search.TabIndex = 55
        Me.B_Search.Text = "查询"
        '
        'T_OrderNo
        '
        Me.T_OrderNo.EditValue = ""
        Me.T_OrderNo.Location = New System.Drawing.Point(228, 10)
        Me.T_OrderNo.Name = "T_OrderNo"
        Me.T_OrderNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OrderNo.Size = New System.Drawing.Size(88, 21)
        Me.T_OrderNo.TabIndex = 498
        '
        '时间控件
        '
        Me.时间控件.Location = New System.Drawing.Point(179, 14)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(58, 16)
        Me.时间控件.TabIndex = 499
        Me.时间控件.Text = "订单号："
        '
        'FormGoodsSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(824, 184)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormGoodsSearch"
        Me.Text = "货物查询"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DateEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Storage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_InCheckPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_InCheckNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_InCheckState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_OutCheckPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_OutCheckNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_OutCheckState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_OutPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_OutNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_OutState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_MovePerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_InPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_MoveNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_InNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_MoveFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Inflag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_GoodsType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_BillNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
