Partial Public Class FormInfoSearch
    Inherits StorageCommonA.FormCss

#Region " Windows 窗体设计器生成的代码 "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.B_PrintInAttemper = New DevExpress.XtraEditors.SimpleButton
        Me.InAttemperTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.InAttemperDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.InAttemperTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.InAttemperDate2 = New DevExpress.XtraEditors.DateEdit
        Me.B_InAttemperPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.t_InAttemperNo = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.B_InAttemperState = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.T_OrderNo = New DevExpress.XtraEditors.TextEdit
        Me.时间控件 = New System.Windows.Forms.Label
        Me.InTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.B_InPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.T_GoodsName = New DevExpress.XtraEditors.TextEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.T_BillNo = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.B_GoodsType = New DevExpress.XtraEditors.ButtonEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.InputTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.InputDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.InputTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.InputDate2 = New DevExpress.XtraEditors.DateEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.B_Storage = New DevExpress.XtraEditors.ButtonEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.InCheckTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.InCheckDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label31 = New System.Windows.Forms.Label
        Me.InCheckTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.InCheckDate2 = New DevExpress.XtraEditors.DateEdit
        Me.B_InCheckPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label34 = New System.Windows.Forms.Label
        Me.T_InCheckNo = New DevExpress.XtraEditors.TextEdit
        Me.Label36 = New System.Windows.Forms.Label
        Me.B_InCheckState = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.OutCheckDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label46 = New System.Windows.Forms.Label
        Me.OutCheckTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.Label43 = New System.Windows.Forms.Label
        Me.OutCheckTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.OutCheckDate2 = New DevExpress.XtraEditors.DateEdit
        Me.B_OutCheckPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label44 = New System.Windows.Forms.Label
        Me.B_OutCheckNo = New DevExpress.XtraEditors.TextEdit
        Me.Label45 = New System.Windows.Forms.Label
        Me.B_OutCheckState = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label47 = New System.Windows.Forms.Label
        Me.OutTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.OutDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label48 = New System.Windows.Forms.Label
        Me.OutTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.OutDate2 = New DevExpress.XtraEditors.DateEdit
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
        Me.MoveDate2 = New DevExpress.XtraEditors.DateEdit
        Me.B_MovePerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.t_MoveNo = New DevExpress.XtraEditors.TextEdit
        Me.t_InNo = New DevExpress.XtraEditors.TextEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.C_MoveFlag = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.C_Inflag = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.InDate2 = New DevExpress.XtraEditors.DateEdit
        Me.InTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.InDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.B_clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Enter = New DevExpress.XtraEditors.SimpleButton
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.T_Count = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.InAttemperTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InAttemperDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InAttemperTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InAttemperDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_InAttemperPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_InAttemperNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_InAttemperState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_InPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_BillNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_GoodsType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Storage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InCheckTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InCheckDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InCheckTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InCheckDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_InCheckPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_InCheckNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_InCheckState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutCheckDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutCheckTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutCheckTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutCheckDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_OutCheckPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_OutCheckNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_OutCheckState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_OutPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_OutNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_OutState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_MovePerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_MoveNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_InNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_MoveFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Inflag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SimpleButton2)
        Me.GroupBox1.Controls.Add(Me.B_PrintInAttemper)
        Me.GroupBox1.Controls.Add(Me.InAttemperTime1)
        Me.GroupBox1.Controls.Add(Me.InAttemperDate1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.InAttemperTime2)
        Me.GroupBox1.Controls.Add(Me.InAttemperDate2)
        Me.GroupBox1.Controls.Add(Me.B_InAttemperPerson)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.t_InAttemperNo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.B_InAttemperState)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.T_OrderNo)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Controls.Add(Me.InTime2)
        Me.GroupBox1.Controls.Add(Me.B_InPerson)
        Me.GroupBox1.Controls.Add(Me.T_GoodsName)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.T_BillNo)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.B_GoodsType)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.InputTime1)
        Me.GroupBox1.Controls.Add(Me.InputDate1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.InputTime2)
        Me.GroupBox1.Controls.Add(Me.InputDate2)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.B_Storage)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.InCheckTime1)
        Me.GroupBox1.Controls.Add(Me.InCheckDate1)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.InCheckTime2)
        Me.GroupBox1.Controls.Add(Me.InCheckDate2)
        Me.GroupBox1.Controls.Add(Me.B_InCheckPerson)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.T_InCheckNo)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.B_InCheckState)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.OutCheckDate1)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.OutCheckTime1)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.OutCheckTime2)
        Me.GroupBox1.Controls.Add(Me.OutCheckDate2)
        Me.GroupBox1.Controls.Add(Me.B_OutCheckPerson)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.B_OutCheckNo)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.B_OutCheckState)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.OutTime1)
        Me.GroupBox1.Controls.Add(Me.OutDate1)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.OutTime2)
        Me.GroupBox1.Controls.Add(Me.OutDate2)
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
        Me.GroupBox1.Controls.Add(Me.MoveDate2)
        Me.GroupBox1.Controls.Add(Me.B_MovePerson)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.t_MoveNo)
        Me.GroupBox1.Controls.Add(Me.t_InNo)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.C_MoveFlag)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.C_Inflag)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.InDate2)
        Me.GroupBox1.Controls.Add(Me.InTime1)
        Me.GroupBox1.Controls.Add(Me.InDate1)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.B_clear)
        Me.GroupBox1.Controls.Add(Me.B_Enter)
        Me.GroupBox1.Controls.Add(Me.B_Exit)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(764, 198)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "查询条件"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Location = New System.Drawing.Point(472, 168)
        Me.SimpleButton2.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton2.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(64, 25)
        Me.SimpleButton2.TabIndex = 511
        Me.SimpleButton2.Text = "移除所选"
        '
        'B_PrintInAttemper
        '
        Me.B_PrintInAttemper.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_PrintInAttemper.Appearance.Options.UseForeColor = True
        Me.B_PrintInAttemper.Location = New System.Drawing.Point(537, 168)
        Me.B_PrintInAttemper.LookAndFeel.SkinName = "Money Twins"
        Me.B_PrintInAttemper.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_PrintInAttemper.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_PrintInAttemper.LookAndFeel.UseWindowsXPTheme = False
        Me.B_PrintInAttemper.Name = "B_PrintInAttemper"
        Me.B_PrintInAttemper.Size = New System.Drawing.Size(96, 25)
        Me.B_PrintInAttemper.TabIndex = 510
        Me.B_PrintInAttemper.Text = "打印调度单"
        '
        'InAttemperTime1
        '
        Me.InAttemperTime1.EditValue = New Date(CType(0, Long))
        Me.InAttemperTime1.Location = New System.Drawing.Point(170, 54)
        Me.InAttemperTime1.Name = "InAttemperTime1"
        Me.InAttemperTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InAttemperTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InAttemperTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InAttemperTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InAttemperTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InAttemperTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InAttemperTime1.Properties.UseCtrlIncrement = False
        Me.InAttemperTime1.Size = New System.Drawing.Size(70, 21)
        Me.InAttemperTime1.TabIndex = 499
        '
        'InAttemperDate1
        '
        Me.InAttemperDate1.EditValue = ""
        Me.InAttemperDate1.Location = New System.Drawing.Point(88, 54)
        Me.InAttemperDate1.Name = "InAttemperDate1"
        Me.InAttemperDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InAttemperDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InAttemperDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InAttemperDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InAttemperDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InAttemperDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InAttemperDate1.Size = New System.Drawing.Size(84, 21)
        Me.InAttemperDate1.TabIndex = 498
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Location = New System.Drawing.Point(240, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 16)
        Me.Label2.TabIndex = 509
        Me.Label2.Text = "-------"
        '
        'InAttemperTime2
        '
        Me.InAttemperTime2.EditValue = New Date(CType(0, Long))
        Me.InAttemperTime2.Location = New System.Drawing.Point(332, 54)
        Me.InAttemperTime2.Name = "InAttemperTime2"
        Me.InAttemperTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InAttemperTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InAttemperTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InAttemperTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InAttemperTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InAttemperTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InAttemperTime2.Properties.UseCtrlIncrement = False
        Me.InAttemperTime2.Size = New System.Drawing.Size(70, 21)
        Me.InAttemperTime2.TabIndex = 501
        '
        'InAttemperDate2
        '
        Me.InAttemperDate2.EditValue = ""
        Me.InAttemperDate2.Location = New System.Drawing.Point(250, 54)
        Me.InAttemperDate2.Name = "InAttemperDate2"
        Me.InAttemperDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InAttemperDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InAttemperDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InAttemperDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InAttemperDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InAttemperDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InAttemperDate2.Size = New System.Drawing.Size(84, 21)
        Me.InAttemperDate2.TabIndex = 500
        '
        'B_InAttemperPerson
        '
        Me.B_InAttemperPerson.EditValue = ""
        Me.B_InAttemperPerson.Location = New System.Drawing.Point(448, 54)
        Me.B_InAttemperPerson.Name = "B_InAttemperPerson"
        Me.B_InAttemperPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_InAttemperPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_InAttemperPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_InAttemperPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InAttemperPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InAttemperPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InAttemperPerson.Size = New System.Drawing.Size(64, 21)
        Me.B_InAttemperPerson.TabIndex = 502
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Location = New System.Drawing.Point(400, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 12)
        Me.Label3.TabIndex = 508
        Me.Label3.Text = "调度人："
        '
        't_InAttemperNo
        '
        Me.t_InAttemperNo.EditValue = ""
        Me.t_InAttemperNo.Location = New System.Drawing.Point(560, 54)
        Me.t_InAttemperNo.Name = "t_InAttemperNo"
        Me.t_InAttemperNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_InAttemperNo.Size = New System.Drawing.Size(64, 21)
        Me.t_InAttemperNo.TabIndex = 503
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.Location = New System.Drawing.Point(512, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 507
        Me.Label4.Text = "调度号："
        '
        'B_InAttemperState
        '
        Me.B_InAttemperState.EditValue = ""
        Me.B_InAttemperState.Location = New System.Drawing.Point(684, 54)
        Me.B_InAttemperState.Name = "B_InAttemperState"
        Me.B_InAttemperState.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_InAttemperState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.B_InAttemperState.Properties.Items.AddRange(New Object() {"", "0/未入库调度", "1/已入库调度"})
        Me.B_InAttemperState.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_InAttemperState.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InAttemperState.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InAttemperState.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InAttemperState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_InAttemperState.Size = New System.Drawing.Size(72, 21)
        Me.B_InAttemperState.TabIndex = 504
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label11.Location = New System.Drawing.Point(624, 58)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 16)
        Me.Label11.TabIndex = 506
        Me.Label11.Text = "调度状态："
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(2, 58)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 16)
        Me.Label12.TabIndex = 505
        Me.Label12.Text = "入库调度时间："
        '
        'T_OrderNo
        '
        Me.T_OrderNo.EditValue = ""
        Me.T_OrderNo.Location = New System.Drawing.Point(239, 10)
        Me.T_OrderNo.Name = "T_OrderNo"
        Me.T_OrderNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OrderNo.Size = New System.Drawing.Size(88, 21)
        Me.T_OrderNo.TabIndex = 496
        '
        '时间控件
        '
        Me.时间控件.Location = New System.Drawing.Point(174, 16)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(72, 16)
        Me.时间控件.TabIndex = 497
        Me.时间控件.Text = "订 单 号："
        '
        'InTime2
        '
        Me.InTime2.EditValue = New Date(CType(0, Long))
        Me.InTime2.Location = New System.Drawing.Point(332, 76)
        Me.InTime2.Name = "InTime2"
        Me.InTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InTime2.Properties.UseCtrlIncrement = False
        Me.InTime2.Size = New System.Drawing.Size(70, 21)
        Me.InTime2.TabIndex = 495
        '
        'B_InPerson
        '
        Me.B_InPerson.EditValue = ""
        Me.B_InPerson.Location = New System.Drawing.Point(448, 76)
        Me.B_InPerson.Name = "B_InPerson"
        Me.B_InPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_InPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_InPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_InPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InPerson.Size = New System.Drawing.Size(64, 21)
        Me.B_InPerson.TabIndex = 494
        '
        'T_GoodsName
        '
        Me.T_GoodsName.EditValue = ""
        Me.T_GoodsName.Location = New System.Drawing.Point(684, 10)
        Me.T_GoodsName.Name = "T_GoodsName"
        Me.T_GoodsName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsName.Size = New System.Drawing.Size(72, 21)
        Me.T_GoodsName.TabIndex = 4
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(624, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 16)
        Me.Label26.TabIndex = 471
        Me.Label26.Text = "货物名称："
        '
        'T_BillNo
        '
        Me.T_BillNo.EditValue = ""
        Me.T_BillNo.Location = New System.Drawing.Point(88, 10)
        Me.T_BillNo.Name = "T_BillNo"
        Me.T_BillNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_BillNo.Size = New System.Drawing.Size(83, 21)
        Me.T_BillNo.TabIndex = 1
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(2, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(94, 16)
        Me.Label38.TabIndex = 469
        Me.Label38.Text = "委   托   号："
        '
        'B_GoodsType
        '
        Me.B_GoodsType.EditValue = ""
        Me.B_GoodsType.Location = New System.Drawing.Point(534, 10)
        Me.B_GoodsType.Name = "B_GoodsType"
        Me.B_GoodsType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_GoodsType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_GoodsType.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_GoodsType.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_GoodsType.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_GoodsType.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_GoodsType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_GoodsType.Size = New System.Drawing.Size(90, 21)
        Me.B_GoodsType.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(470, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 467
        Me.Label10.Text = "货物分类："
        '
        'InputTime1
        '
        Me.InputTime1.EditValue = New Date(CType(0, Long))
        Me.InputTime1.Location = New System.Drawing.Point(170, 164)
        Me.InputTime1.Name = "InputTime1"
        Me.InputTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InputTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InputTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InputTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InputTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InputTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InputTime1.Properties.UseCtrlIncrement = False
        Me.InputTime1.Size = New System.Drawing.Size(70, 21)
        Me.InputTime1.TabIndex = 54
        '
        'InputDate1
        '
        Me.InputDate1.EditValue = ""
        Me.InputDate1.Location = New System.Drawing.Point(88, 164)
        Me.InputDate1.Name = "InputDate1"
        Me.InputDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InputDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InputDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InputDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InputDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InputDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InputDate1.Size = New System.Drawing.Size(84, 21)
        Me.InputDate1.TabIndex = 53
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.Location = New System.Drawing.Point(240, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 16)
        Me.Label7.TabIndex = 464
        Me.Label7.Text = "-------"
        '
        'InputTime2
        '
        Me.InputTime2.EditValue = New Date(CType(0, Long))
        Me.InputTime2.Location = New System.Drawing.Point(332, 164)
        Me.InputTime2.Name = "InputTime2"
        Me.InputTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InputTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InputTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InputTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InputTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InputTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InputTime2.Properties.UseCtrlIncrement = False
        Me.InputTime2.Size = New System.Drawing.Size(70, 21)
        Me.InputTime2.TabIndex = 56
        '
        'InputDate2
        '
        Me.InputDate2.EditValue = ""
        Me.InputDate2.Location = New System.Drawing.Point(250, 164)
        Me.InputDate2.Name = "InputDate2"
        Me.InputDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InputDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InputDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InputDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InputDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InputDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InputDate2.Size = New System.Drawing.Size(84, 21)
        Me.InputDate2.TabIndex = 55
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.Location = New System.Drawing.Point(2, 168)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 16)
        Me.Label9.TabIndex = 461
        Me.Label9.Text = "录 入  时 间："
        '
        'B_Storage
        '
        Me.B_Storage.EditValue = ""
        Me.B_Storage.Location = New System.Drawing.Point(377, 10)
        Me.B_Storage.Name = "B_Storage"
        Me.B_Storage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Storage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_Storage.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Storage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Storage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Storage.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Storage.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_Storage.Size = New System.Drawing.Size(90, 21)
        Me.B_Storage.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(328, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 459
        Me.Label6.Text = "托盘号："
        '
        'InCheckTime1
        '
        Me.InCheckTime1.EditValue = New Date(CType(0, Long))
        Me.InCheckTime1.Location = New System.Drawing.Point(170, 32)
        Me.InCheckTime1.Name = "InCheckTime1"
        Me.InCheckTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InCheckTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InCheckTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InCheckTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InCheckTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InCheckTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InCheckTime1.Properties.UseCtrlIncrement = False
        Me.InCheckTime1.Size = New System.Drawing.Size(70, 21)
        Me.InCheckTime1.TabIndex = 12
        '
        'InCheckDate1
        '
        Me.InCheckDate1.EditValue = ""
        Me.InCheckDate1.Location = New System.Drawing.Point(88, 32)
        Me.InCheckDate1.Name = "InCheckDate1"
        Me.InCheckDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InCheckDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InCheckDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InCheckDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InCheckDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InCheckDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InCheckDate1.Size = New System.Drawing.Size(84, 21)
        Me.InCheckDate1.TabIndex = 11
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label31.Location = New System.Drawing.Point(240, 37)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(8, 16)
        Me.Label31.TabIndex = 454
        Me.Label31.Text = "-------"
        '
        'InCheckTime2
        '
        Me.InCheckTime2.EditValue = New Date(CType(0, Long))
        Me.InCheckTime2.Location = New System.Drawing.Point(332, 32)
        Me.InCheckTime2.Name = "InCheckTime2"
        Me.InCheckTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InCheckTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InCheckTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InCheckTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InCheckTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InCheckTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InCheckTime2.Properties.UseCtrlIncrement = False
        Me.InCheckTime2.Size = New System.Drawing.Size(70, 21)
        Me.InCheckTime2.TabIndex = 14
        '
        'InCheckDate2
        '
        Me.InCheckDate2.EditValue = ""
        Me.InCheckDate2.Location = New System.Drawing.Point(250, 32)
        Me.InCheckDate2.Name = "InCheckDate2"
        Me.InCheckDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InCheckDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InCheckDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InCheckDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InCheckDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InCheckDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InCheckDate2.Size = New System.Drawing.Size(84, 21)
        Me.InCheckDate2.TabIndex = 13
        '
        'B_InCheckPerson
        '
        Me.B_InCheckPerson.EditValue = ""
        Me.B_InCheckPerson.Location = New System.Drawing.Point(448, 32)
        Me.B_InCheckPerson.Name = "B_InCheckPerson"
        Me.B_InCheckPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_InCheckPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_InCheckPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_InCheckPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InCheckPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InCheckPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InCheckPerson.Size = New System.Drawing.Size(64, 21)
        Me.B_InCheckPerson.TabIndex = 15
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label34.Location = New System.Drawing.Point(400, 36)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(70, 21)
        Me.Label34.TabIndex = 450
        Me.Label34.Text = "检验人："
        '
        'T_InCheckNo
        '
        Me.T_InCheckNo.EditValue = ""
        Me.T_InCheckNo.Location = New System.Drawing.Point(560, 32)
        Me.T_InCheckNo.Name = "T_InCheckNo"
        Me.T_InCheckNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_InCheckNo.Size = New System.Drawing.Size(64, 21)
        Me.T_InCheckNo.TabIndex = 16
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label36.Location = New System.Drawing.Point(512, 37)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 16)
        Me.Label36.TabIndex = 448
        Me.Label36.Text = "检验号："
        '
        'B_InCheckState
        '
        Me.B_InCheckState.EditValue = ""
        Me.B_InCheckState.Location = New System.Drawing.Point(684, 32)
        Me.B_InCheckState.Name = "B_InCheckState"
        Me.B_InCheckState.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_InCheckState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.B_InCheckState.Properties.Items.AddRange(New Object() {"", "0/未入库检验", "1/已入库检验", "2/入库检验未通过"})
        Me.B_InCheckState.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_InCheckState.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InCheckState.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InCheckState.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InCheckState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_InCheckState.Size = New System.Drawing.Size(72, 21)
        Me.B_InCheckState.TabIndex = 17
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label40.Location = New System.Drawing.Point(624, 37)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(72, 16)
        Me.Label40.TabIndex = 446
        Me.Label40.Text = "检验状态："
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(2, 36)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(96, 16)
        Me.Label42.TabIndex = 444
        Me.Label42.Text = "入库检验时间："
        '
        'OutCheckDate1
        '
        Me.OutCheckDate1.EditValue = ""
        Me.OutCheckDate1.Location = New System.Drawing.Point(88, 120)
        Me.OutCheckDate1.Name = "OutCheckDate1"
        Me.OutCheckDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutCheckDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.OutCheckDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutCheckDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutCheckDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutCheckDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutCheckDate1.Size = New System.Drawing.Size(84, 21)
        Me.OutCheckDate1.TabIndex = 39
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label46.Location = New System.Drawing.Point(2, 124)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 16)
        Me.Label46.TabIndex = 440
        Me.Label46.Text = "出库检验时间："
        '
        'OutCheckTime1
        '
        Me.OutCheckTime1.EditValue = New Date(CType(0, Long))
        Me.OutCheckTime1.Location = New System.Drawing.Point(170, 120)
        Me.OutCheckTime1.Name = "OutCheckTime1"
        Me.OutCheckTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutCheckTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.OutCheckTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutCheckTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutCheckTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutCheckTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutCheckTime1.Properties.UseCtrlIncrement = False
        Me.OutCheckTime1.Size = New System.Drawing.Size(70, 21)
        Me.OutCheckTime1.TabIndex = 40
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label43.Location = New System.Drawing.Point(240, 125)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(8, 16)
        Me.Label43.TabIndex = 438
        Me.Label43.Text = "-------"
        '
        'OutCheckTime2
        '
        Me.OutCheckTime2.EditValue = New Date(CType(0, Long))
        Me.OutCheckTime2.Location = New System.Drawing.Point(332, 120)
        Me.OutCheckTime2.Name = "OutCheckTime2"
        Me.OutCheckTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutCheckTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.OutCheckTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutCheckTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutCheckTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutCheckTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutCheckTime2.Properties.UseCtrlIncrement = False
        Me.OutCheckTime2.Size = New System.Drawing.Size(70, 21)
        Me.OutCheckTime2.TabIndex = 42
        '
        'OutCheckDate2
        '
        Me.OutCheckDate2.EditValue = ""
        Me.OutCheckDate2.Location = New System.Drawing.Point(250, 120)
        Me.OutCheckDate2.Name = "OutCheckDate2"
        Me.OutCheckDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutCheckDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.OutCheckDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutCheckDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutCheckDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutCheckDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutCheckDate2.Size = New System.Drawing.Size(84, 21)
        Me.OutCheckDate2.TabIndex = 41
        '
        'B_OutCheckPerson
        '
        Me.B_OutCheckPerson.EditValue = ""
        Me.B_OutCheckPerson.Location = New System.Drawing.Point(448, 120)
        Me.B_OutCheckPerson.Name = "B_OutCheckPerson"
        Me.B_OutCheckPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutCheckPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_OutCheckPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_OutCheckPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OutCheckPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OutCheckPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OutCheckPerson.Size = New System.Drawing.Size(64, 21)
        Me.B_OutCheckPerson.TabIndex = 43
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label44.Location = New System.Drawing.Point(400, 124)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(56, 16)
        Me.Label44.TabIndex = 434
        Me.Label44.Text = "检验人："
        '
        'B_OutCheckNo
        '
        Me.B_OutCheckNo.EditValue = ""
        Me.B_OutCheckNo.Location = New System.Drawing.Point(560, 120)
        Me.B_OutCheckNo.Name = "B_OutCheckNo"
        Me.B_OutCheckNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutCheckNo.Size = New System.Drawing.Size(64, 21)
        Me.B_OutCheckNo.TabIndex = 44
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label45.Location = New System.Drawing.Point(512, 126)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(56, 16)
        Me.Label45.TabIndex = 432
        Me.Label45.Text = "检验号："
        '
        'B_OutCheckState
        '
        Me.B_OutCheckState.EditValue = ""
        Me.B_OutCheckState.Location = New System.Drawing.Point(684, 120)
        Me.B_OutCheckState.Name = "B_OutCheckState"
        Me.B_OutCheckState.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutCheckState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.B_OutCheckState.Properties.Items.AddRange(New Object() {"", "0/未出库检验", "1/已出库检验", "2/出库检验未通过"})
        Me.B_OutCheckState.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_OutCheckState.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OutCheckState.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OutCheckState.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OutCheckState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_OutCheckState.Size = New System.Drawing.Size(72, 21)
        Me.B_OutCheckState.TabIndex = 45
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label47.Location = New System.Drawing.Point(624, 126)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 16)
        Me.Label47.TabIndex = 430
        Me.Label47.Text = "检验状态："
        '
        'OutTime1
        '
        Me.OutTime1.EditValue = New Date(CType(0, Long))
        Me.OutTime1.Location = New System.Drawing.Point(170, 142)
        Me.OutTime1.Name = "OutTime1"
        Me.OutTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.OutTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutTime1.Properties.UseCtrlIncrement = False
        Me.OutTime1.Size = New System.Drawing.Size(70, 21)
        Me.OutTime1.TabIndex = 47
        '
        'OutDate1
        '
        Me.OutDate1.EditValue = ""
        Me.OutDate1.Location = New System.Drawing.Point(88, 142)
        Me.OutDate1.Name = "OutDate1"
        Me.OutDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.OutDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutDate1.Size = New System.Drawing.Size(84, 21)
        Me.OutDate1.TabIndex = 46
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label48.Location = New System.Drawing.Point(240, 148)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(8, 16)
        Me.Label48.TabIndex = 427
        Me.Label48.Text = "-------"
        '
        'OutTime2
        '
        Me.OutTime2.EditValue = New Date(CType(0, Long))
        Me.OutTime2.Location = New System.Drawing.Point(332, 142)
        Me.OutTime2.Name = "OutTime2"
        Me.OutTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.OutTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutTime2.Properties.UseCtrlIncrement = False
        Me.OutTime2.Size = New System.Drawing.Size(70, 21)
        Me.OutTime2.TabIndex = 49
        '
        'OutDate2
        '
        Me.OutDate2.EditValue = ""
        Me.OutDate2.Location = New System.Drawing.Point(250, 142)
        Me.OutDate2.Name = "OutDate2"
        Me.OutDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.OutDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutDate2.Size = New System.Drawing.Size(84, 21)
        Me.OutDate2.TabIndex = 48
        '
        'B_OutPerson
        '
        Me.B_OutPerson.EditValue = ""
        Me.B_OutPerson.Location = New System.Drawing.Point(448, 142)
        Me.B_OutPerson.Name = "B_OutPerson"
        Me.B_OutPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_OutPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_OutPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OutPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OutPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OutPerson.Size = New System.Drawing.Size(64, 21)
        Me.B_OutPerson.TabIndex = 50
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label49.Location = New System.Drawing.Point(400, 144)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(56, 16)
        Me.Label49.TabIndex = 423
        Me.Label49.Text = "出库人："
        '
        'T_OutNo
        '
        Me.T_OutNo.EditValue = ""
        Me.T_OutNo.Location = New System.Drawing.Point(560, 142)
        Me.T_OutNo.Name = "T_OutNo"
        Me.T_OutNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OutNo.Size = New System.Drawing.Size(64, 21)
        Me.T_OutNo.TabIndex = 51
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label50.Location = New System.Drawing.Point(512, 146)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(56, 16)
        Me.Label50.TabIndex = 421
        Me.Label50.Text = "出库号："
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label51.Location = New System.Drawing.Point(2, 144)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(94, 16)
        Me.Label51.TabIndex = 420
        Me.Label51.Text = "出 库  时 间："
        '
        'B_OutState
        '
        Me.B_OutState.EditValue = ""
        Me.B_OutState.Location = New System.Drawing.Point(684, 142)
        Me.B_OutState.Name = "B_OutState"
        Me.B_OutState.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.B_OutState.Properties.Items.AddRange(New Object() {"", "0/未出库", "1/已出库"})
        Me.B_OutState.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_OutState.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OutState.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OutState.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OutState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_OutState.Size = New System.Drawing.Size(72, 21)
        Me.B_OutState.TabIndex = 52
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label52.Location = New System.Drawing.Point(624, 144)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(72, 16)
        Me.Label52.TabIndex = 418
        Me.Label52.Text = "出库状态："
        '
        'MoveTime1
        '
        Me.MoveTime1.EditValue = New Date(CType(0, Long))
        Me.MoveTime1.Location = New System.Drawing.Point(170, 98)
        Me.MoveTime1.Name = "MoveTime1"
        Me.MoveTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.MoveTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveTime1.Properties.UseCtrlIncrement = False
        Me.MoveTime1.Size = New System.Drawing.Size(70, 21)
        Me.MoveTime1.TabIndex = 33
        '
        'MoveDate1
        '
        Me.MoveDate1.EditValue = ""
        Me.MoveDate1.Location = New System.Drawing.Point(88, 98)
        Me.MoveDate1.Name = "MoveDate1"
        Me.MoveDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MoveDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveDate1.Size = New System.Drawing.Size(84, 21)
        Me.MoveDate1.TabIndex = 32
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.Location = New System.Drawing.Point(240, 104)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(8, 16)
        Me.Label18.TabIndex = 408
        Me.Label18.Text = "-------"
        '
        'MoveTime2
        '
        Me.MoveTime2.EditValue = New Date(CType(0, Long))
        Me.MoveTime2.Location = New System.Drawing.Point(332, 98)
        Me.MoveTime2.Name = "MoveTime2"
        Me.MoveTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.MoveTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveTime2.Properties.UseCtrlIncrement = False
        Me.MoveTime2.Size = New System.Drawing.Size(70, 21)
        Me.MoveTime2.TabIndex = 35
        '
        'MoveDate2
        '
        Me.MoveDate2.EditValue = ""
        Me.MoveDate2.Location = New System.Drawing.Point(250, 98)
        Me.MoveDate2.Name = "MoveDate2"
        Me.MoveDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MoveDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveDate2.Size = New System.Drawing.Size(84, 21)
        Me.MoveDate2.TabIndex = 34
        '
        'B_MovePerson
        '
        Me.B_MovePerson.EditValue = ""
        Me.B_MovePerson.Location = New System.Drawing.Point(448, 98)
        Me.B_MovePerson.Name = "B_MovePerson"
        Me.B_MovePerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_MovePerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_MovePerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_MovePerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_MovePerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_MovePerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_MovePerson.Size = New System.Drawing.Size(64, 21)
        Me.B_MovePerson.TabIndex = 36
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label19.Location = New System.Drawing.Point(400, 102)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 16)
        Me.Label19.TabIndex = 404
        Me.Label19.Text = "移库人："
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Location = New System.Drawing.Point(400, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 402
        Me.Label1.Text = "入库人："
        '
        't_MoveNo
        '
        Me.t_MoveNo.EditValue = ""
        Me.t_MoveNo.Location = New System.Drawing.Point(560, 98)
        Me.t_MoveNo.Name = "t_MoveNo"
        Me.t_MoveNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_MoveNo.Size = New System.Drawing.Size(64, 21)
        Me.t_MoveNo.TabIndex = 37
        '
        't_InNo
        '
        Me.t_InNo.EditValue = ""
        Me.t_InNo.Location = New System.Drawing.Point(560, 76)
        Me.t_InNo.Name = "t_InNo"
        Me.t_InNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_InNo.Size = New System.Drawing.Size(64, 21)
        Me.t_InNo.TabIndex = 23
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.Location = New System.Drawing.Point(512, 104)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 16)
        Me.Label27.TabIndex = 399
        Me.Label27.Text = "移库号："
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label25.Location = New System.Drawing.Point(512, 80)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 16)
        Me.Label25.TabIndex = 398
        Me.Label25.Text = "入库号："
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Location = New System.Drawing.Point(2, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 16)
        Me.Label5.TabIndex = 397
        Me.Label5.Text = "移 库  时 间："
        '
        'C_MoveFlag
        '
        Me.C_MoveFlag.EditValue = ""
        Me.C_MoveFlag.Location = New System.Drawing.Point(684, 98)
        Me.C_MoveFlag.Name = "C_MoveFlag"
        Me.C_MoveFlag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_MoveFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_MoveFlag.Properties.Items.AddRange(New Object() {"", "0/未移库", "1/已移库"})
        Me.C_MoveFlag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_MoveFlag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_MoveFlag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_MoveFlag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_MoveFlag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.C_MoveFlag.Size = New System.Drawing.Size(72, 21)
        Me.C_MoveFlag.TabIndex = 38
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label24.Location = New System.Drawing.Point(624, 102)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 16)
        Me.Label24.TabIndex = 395
        Me.Label24.Text = "移库状态："
        '
        'C_Inflag
        '
        Me.C_Inflag.EditValue = ""
        Me.C_Inflag.Location = New System.Drawing.Point(684, 76)
        Me.C_Inflag.Name = "C_Inflag"
        Me.C_Inflag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_Inflag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_Inflag.Properties.Items.AddRange(New Object() {"", "0/未入库", "1/已入库"})
        Me.C_Inflag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_Inflag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_Inflag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_Inflag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_Inflag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.C_Inflag.Size = New System.Drawing.Size(72, 21)
        Me.C_Inflag.TabIndex = 24
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label33.Location = New System.Drawing.Point(624, 80)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 16)
        Me.Label33.TabIndex = 393
        Me.Label33.Text = "入库状态："
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.Location = New System.Drawing.Point(240, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 16)
        Me.Label8.TabIndex = 392
        Me.Label8.Text = "-------"
        '
        'InDate2
        '
        Me.InDate2.EditValue = ""
        Me.InDate2.Location = New System.Drawing.Point(250, 76)
        Me.InDate2.Name = "InDate2"
        Me.InDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InDate2.Size = New System.Drawing.Size(84, 21)
        Me.InDate2.TabIndex = 20
        '
        'InTime1
        '
        Me.InTime1.EditValue = New Date(CType(0, Long))
        Me.InTime1.Location = New System.Drawing.Point(170, 76)
        Me.InTime1.Name = "InTime1"
        Me.InTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InTime1.Properties.UseCtrlIncrement = False
        Me.InTime1.Size = New System.Drawing.Size(70, 21)
        Me.InTime1.TabIndex = 19
        '
        'InDate1
        '
        Me.InDate1.EditValue = ""
        Me.InDate1.Location = New System.Drawing.Point(88, 76)
        Me.InDate1.Name = "InDate1"
        Me.InDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InDate1.Size = New System.Drawing.Size(84, 21)
        Me.InDate1.TabIndex = 18
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(2, 80)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 16)
        Me.Label23.TabIndex = 389
        Me.Label23.Text = "实际入库时间："
        '
        'B_clear
        '
        Me.B_clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_clear.Appearance.Options.UseForeColor = True
        Me.B_clear.Location = New System.Drawing.Point(634, 168)
        Me.B_clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_clear.Name = "B_clear"
        Me.B_clear.Size = New System.Drawing.Size(60, 25)
        Me.B_clear.TabIndex = 58
        Me.B_clear.Text = "清空"
        '
        'B_Enter
        '
        Me.B_Enter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Enter.Appearance.Options.UseForeColor = True
        Me.B_Enter.Location = New System.Drawing.Point(411, 168)
        Me.B_Enter.LookAndFeel.SkinName = "Money Twins"
        Me.B_Enter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Enter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Enter.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Enter.Name = "B_Enter"
        Me.B_Enter.Size = New System.Drawing.Size(60, 25)
        Me.B_Enter.TabIndex = 57
        Me.B_Enter.Text = "查询"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(696, 168)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 59
        Me.B_Exit.Text = "退出"
        '
        'DataGrid1
        '
        Me.DataGrid1.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGrid1.BackColor = System.Drawing.Color.White
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGrid1.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid1.CaptionText = "总票数："
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(4, 200)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(764, 288)
        Me.DataGrid1.TabIndex = 44
        '
        'T_Count
        '
        Me.T_Count.Location = New System.Drawing.Point(64, 204)
        Me.T_Count.Name = "T_Count"
        Me.T_Count.Size = New System.Drawing.Size(32, 16)
        Me.T_Count.TabIndex = 373
        '
        'FormInfoSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(772, 493)
        Me.Controls.Add(Me.T_Count)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormInfoSearch"
        Me.Text = "货物信息查询"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.InAttemperTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InAttemperDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InAttemperTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InAttemperDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_InAttemperPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_InAttemperNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_InAttemperState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_InPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_BillNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_GoodsType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Storage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InCheckTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InCheckDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InCheckTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InCheckDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_InCheckPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_InCheckNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_InCheckState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutCheckDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutCheckTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutCheckTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutCheckDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_OutCheckPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_OutCheckNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_OutCheckState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_OutPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_OutNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_OutState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_MovePerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_MoveNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_InNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_MoveFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Inflag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
