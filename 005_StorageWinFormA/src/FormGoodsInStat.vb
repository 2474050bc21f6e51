Partial Public Class FormGoodsInStat
    Inherits StorageCommonA.FormCss


#Region " Windows 窗体设计器生成的代码 "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.T_vol = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_weight = New DevExpress.XtraEditors.TextEdit()
        Me.T_Amount = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGrid1 = New MyControl.myDataGrid()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.B_SalverNo = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.T_BillNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.InCheckDate1 = New DevExpress.XtraEditors.DateEdit()
        Me.B_InCheckPerson = New DevExpress.XtraEditors.ButtonEdit()
        Me.B_InCheckState = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.B_Customer = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.B_GoodsType = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.InputTime1 = New DevExpress.XtraEditors.TimeEdit()
        Me.InputDate1 = New DevExpress.XtraEditors.DateEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.InputTime2 = New DevExpress.XtraEditors.TimeEdit()
        Me.InputDate2 = New DevExpress.XtraEditors.DateEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.B_Storage = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.InCheckTime1 = New DevExpress.XtraEditors.TimeEdit()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.InCheckTime2 = New DevExpress.XtraEditors.TimeEdit()
        Me.InCheckDate2 = New DevExpress.XtraEditors.DateEdit()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.T_InCheckNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.OutCheckDate1 = New DevExpress.XtraEditors.DateEdit()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.OutCheckTime1 = New DevExpress.XtraEditors.TimeEdit()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.OutCheckTime2 = New DevExpress.XtraEditors.TimeEdit()
        Me.OutCheckDate2 = New DevExpress.XtraEditors.DateEdit()
        Me.B_OutCheckPerson = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.B_OutCheckNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.B_OutCheckState = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.OutTime1 = New DevExpress.XtraEditors.TimeEdit()
        Me.OutDate1 = New DevExpress.XtraEditors.DateEdit()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.OutTime2 = New DevExpress.XtraEditors.TimeEdit()
        Me.OutDate2 = New DevExpress.XtraEditors.DateEdit()
        Me.B_OutPerson = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.T_OutNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.B_OutState = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.MoveTime1 = New DevExpress.XtraEditors.TimeEdit()
        Me.MoveDate1 = New DevExpress.XtraEditors.DateEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.MoveTime2 = New DevExpress.XtraEditors.TimeEdit()
        Me.MoveDate2 = New DevExpress.XtraEditors.DateEdit()
        Me.B_MovePerson = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.B_InPerson = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.t_MoveNo = New DevExpress.XtraEditors.TextEdit()
        Me.t_InNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.C_MoveFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.C_Inflag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.InTime2 = New DevExpress.XtraEditors.TimeEdit()
        Me.InDate2 = New DevExpress.XtraEditors.DateEdit()
        Me.InTime1 = New DevExpress.XtraEditors.TimeEdit()
        Me.InDate1 = New DevExpress.XtraEditors.DateEdit()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.B_clear = New DevExpress.XtraEditors.SimpleButton()
        Me.B_Enter = New DevExpress.XtraEditors.SimpleButton()
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox2.SuspendLayout()
        CType(Me.T_vol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_weight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.B_SalverNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_BillNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InCheckDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_InCheckPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_InCheckState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_GoodsType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Storage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InCheckTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InCheckTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InCheckDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_InCheckNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.B_InPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_MoveNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_InNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_MoveFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Inflag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.T_vol)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.T_weight)
        Me.GroupBox2.Controls.Add(Me.T_Amount)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 520)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(780, 40)
        Me.GroupBox2.TabIndex = 39
        Me.GroupBox2.TabStop = False
        '
        'T_vol
        '
        Me.T_vol.EditValue = "0"
        Me.T_vol.Location = New System.Drawing.Point(640, 10)
        Me.T_vol.Name = "T_vol"
        Me.T_vol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_vol.Size = New System.Drawing.Size(72, 21)
        Me.T_vol.TabIndex = 253
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(592, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 16)
        Me.Label4.TabIndex = 252
        Me.Label4.Text = "总体积："
        '
        'T_weight
        '
        Me.T_weight.EditValue = "0"
        Me.T_weight.Location = New System.Drawing.Point(376, 10)
        Me.T_weight.Name = "T_weight"
        Me.T_weight.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_weight.Size = New System.Drawing.Size(72, 21)
        Me.T_weight.TabIndex = 251
        '
        'T_Amount
        '
        Me.T_Amount.EditValue = "0"
        Me.T_Amount.Location = New System.Drawing.Point(96, 10)
        Me.T_Amount.Name = "T_Amount"
        Me.T_Amount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Amount.Size = New System.Drawing.Size(72, 21)
        Me.T_Amount.TabIndex = 250
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(328, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 16)
        Me.Label2.TabIndex = 246
        Me.Label2.Text = "总重量："
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(48, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 244
        Me.Label3.Text = "总件数："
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
        Me.DataGrid1.Location = New System.Drawing.Point(4, 176)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(780, 350)
        Me.DataGrid1.TabIndex = 38
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.B_SalverNo)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.T_BillNo)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.InCheckDate1)
        Me.GroupBox1.Controls.Add(Me.B_InCheckPerson)
        Me.GroupBox1.Controls.Add(Me.B_InCheckState)
        Me.GroupBox1.Controls.Add(Me.B_Customer)
        Me.GroupBox1.Controls.Add(Me.Label11)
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
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.InCheckTime2)
        Me.GroupBox1.Controls.Add(Me.InCheckDate2)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.T_InCheckNo)
        Me.GroupBox1.Controls.Add(Me.Label36)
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
        Me.GroupBox1.Controls.Add(Me.B_InPerson)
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
        Me.GroupBox1.Controls.Add(Me.InTime2)
        Me.GroupBox1.Controls.Add(Me.InDate2)
        Me.GroupBox1.Controls.Add(Me.InTime1)
        Me.GroupBox1.Controls.Add(Me.InDate1)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.B_clear)
        Me.GroupBox1.Controls.Add(Me.B_Enter)
        Me.GroupBox1.Controls.Add(Me.B_Exit)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(780, 174)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "查询条件"
        '
        'B_SalverNo
        '
        Me.B_SalverNo.EditValue = ""
        Me.B_SalverNo.Location = New System.Drawing.Point(708, 10)
        Me.B_SalverNo.Name = "B_SalverNo"
        Me.B_SalverNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_SalverNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_SalverNo.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_SalverNo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_SalverNo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_SalverNo.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_SalverNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_SalverNo.Size = New System.Drawing.Size(68, 21)
        Me.B_SalverNo.TabIndex = 475
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(659, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 16)
        Me.Label12.TabIndex = 476
        Me.Label12.Text = "托盘号："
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
        Me.Label38.Location = New System.Drawing.Point(2, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(96, 16)
        Me.Label38.TabIndex = 474
        Me.Label38.Text = "委   托   号："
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
        Me.InCheckDate1.TabIndex = 5
        '
        'B_InCheckPerson
        '
        Me.B_InCheckPerson.EditValue = ""
        Me.B_InCheckPerson.Location = New System.Drawing.Point(450, 32)
        Me.B_InCheckPerson.Name = "B_InCheckPerson"
        Me.B_InCheckPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_InCheckPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_InCheckPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_InCheckPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InCheckPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InCheckPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InCheckPerson.Size = New System.Drawing.Size(68, 21)
        Me.B_InCheckPerson.TabIndex = 9
        '
        'B_InCheckState
        '
        Me.B_InCheckState.EditValue = ""
        Me.B_InCheckState.Location = New System.Drawing.Point(688, 32)
        Me.B_InCheckState.Name = "B_InCheckState"
        Me.B_InCheckState.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_InCheckState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.B_InCheckState.Properties.Items.AddRange(New Object() {"", "0/未入库检验", "1/已入库检验", "2/入库检验未通过"})
        Me.B_InCheckState.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_InCheckState.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InCheckState.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InCheckState.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InCheckState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_InCheckState.Size = New System.Drawing.Size(88, 21)
        Me.B_InCheckState.TabIndex = 11
        '
        'B_Customer
        '
        Me.B_Customer.EditValue = ""
        Me.B_Customer.Location = New System.Drawing.Point(250, 10)
        Me.B_Customer.Name = "B_Customer"
        Me.B_Customer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Customer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_Customer.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Customer.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Customer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Customer.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Customer.Properties.ReadOnly = True
        Me.B_Customer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_Customer.Size = New System.Drawing.Size(104, 21)
        Me.B_Customer.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(182, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 16)
        Me.Label11.TabIndex = 469
        Me.Label11.Text = "货主名称："
        '
        'B_GoodsType
        '
        Me.B_GoodsType.EditValue = ""
        Me.B_GoodsType.Location = New System.Drawing.Point(420, 10)
        Me.B_GoodsType.Name = "B_GoodsType"
        Me.B_GoodsType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_GoodsType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_GoodsType.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_GoodsType.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_GoodsType.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_GoodsType.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_GoodsType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_GoodsType.Size = New System.Drawing.Size(98, 21)
        Me.B_GoodsType.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(357, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 467
        Me.Label10.Text = "货物分类："
        '
        'InputTime1
        '
        Me.InputTime1.EditValue = New Date(CType(0, Long))
        Me.InputTime1.Location = New System.Drawing.Point(170, 142)
        Me.InputTime1.Name = "InputTime1"
        Me.InputTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InputTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.InputTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InputTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InputTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InputTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InputTime1.Properties.UseCtrlIncrement = False
        Me.InputTime1.Size = New System.Drawing.Size(70, 21)
        Me.InputTime1.TabIndex = 48
        '
        'InputDate1
        '
        Me.InputDate1.EditValue = ""
        Me.InputDate1.Location = New System.Drawing.Point(88, 142)
        Me.InputDate1.Name = "InputDate1"
        Me.InputDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InputDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InputDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InputDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InputDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InputDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InputDate1.Size = New System.Drawing.Size(84, 21)
        Me.InputDate1.TabIndex = 47
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.Location = New System.Drawing.Point(240, 146)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 16)
        Me.Label7.TabIndex = 464
        Me.Label7.Text = "-------"
        '
        'InputTime2
        '
        Me.InputTime2.EditValue = New Date(CType(0, Long))
        Me.InputTime2.Location = New System.Drawing.Point(332, 142)
        Me.InputTime2.Name = "InputTime2"
        Me.InputTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InputTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.InputTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InputTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InputTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InputTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InputTime2.Properties.UseCtrlIncrement = False
        Me.InputTime2.Size = New System.Drawing.Size(70, 21)
        Me.InputTime2.TabIndex = 50
        '
        'InputDate2
        '
        Me.InputDate2.EditValue = ""
        Me.InputDate2.Location = New System.Drawing.Point(250, 142)
        Me.InputDate2.Name = "InputDate2"
        Me.InputDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InputDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InputDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InputDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InputDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InputDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InputDate2.Size = New System.Drawing.Size(84, 21)
        Me.InputDate2.TabIndex = 49
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.Location = New System.Drawing.Point(2, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 16)
        Me.Label9.TabIndex = 461
        Me.Label9.Text = "录 入  时 间："
        '
        'B_Storage
        '
        Me.B_Storage.EditValue = ""
        Me.B_Storage.Location = New System.Drawing.Point(568, 10)
        Me.B_Storage.Name = "B_Storage"
        Me.B_Storage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Storage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_Storage.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Storage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Storage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Storage.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Storage.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_Storage.Size = New System.Drawing.Size(88, 21)
        Me.B_Storage.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(520, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 459
        Me.Label6.Text = "库位号："
        '
        'InCheckTime1
        '
        Me.InCheckTime1.EditValue = New Date(CType(0, Long))
        Me.InCheckTime1.Location = New System.Drawing.Point(170, 32)
        Me.InCheckTime1.Name = "InCheckTime1"
        Me.InCheckTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InCheckTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.InCheckTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InCheckTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InCheckTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InCheckTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InCheckTime1.Properties.UseCtrlIncrement = False
        Me.InCheckTime1.Size = New System.Drawing.Size(70, 21)
        Me.InCheckTime1.TabIndex = 6
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label31.Location = New System.Drawing.Point(240, 36)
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
        Me.InCheckTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.InCheckTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InCheckTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InCheckTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InCheckTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InCheckTime2.Properties.UseCtrlIncrement = False
        Me.InCheckTime2.Size = New System.Drawing.Size(70, 21)
        Me.InCheckTime2.TabIndex = 8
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
        Me.InCheckDate2.TabIndex = 7
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label34.Location = New System.Drawing.Point(402, 36)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(56, 16)
        Me.Label34.TabIndex = 450
        Me.Label34.Text = "检验人："
        '
        'T_InCheckNo
        '
        Me.T_InCheckNo.EditValue = ""
        Me.T_InCheckNo.Location = New System.Drawing.Point(568, 32)
        Me.T_InCheckNo.Name = "T_InCheckNo"
        Me.T_InCheckNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_InCheckNo.Size = New System.Drawing.Size(60, 21)
        Me.T_InCheckNo.TabIndex = 10
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label36.Location = New System.Drawing.Point(520, 36)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 16)
        Me.Label36.TabIndex = 448
        Me.Label36.Text = "检验号："
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label40.Location = New System.Drawing.Point(628, 36)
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
        Me.OutCheckDate1.Location = New System.Drawing.Point(88, 98)
        Me.OutCheckDate1.Name = "OutCheckDate1"
        Me.OutCheckDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutCheckDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.OutCheckDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutCheckDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutCheckDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutCheckDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutCheckDate1.Size = New System.Drawing.Size(84, 21)
        Me.OutCheckDate1.TabIndex = 33
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label46.Location = New System.Drawing.Point(2, 102)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 16)
        Me.Label46.TabIndex = 440
        Me.Label46.Text = "出库检验时间："
        '
        'OutCheckTime1
        '
        Me.OutCheckTime1.EditValue = New Date(CType(0, Long))
        Me.OutCheckTime1.Location = New System.Drawing.Point(170, 98)
        Me.OutCheckTime1.Name = "OutCheckTime1"
        Me.OutCheckTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutCheckTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.OutCheckTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutCheckTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutCheckTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutCheckTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutCheckTime1.Properties.UseCtrlIncrement = False
        Me.OutCheckTime1.Size = New System.Drawing.Size(70, 21)
        Me.OutCheckTime1.TabIndex = 34
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label43.Location = New System.Drawing.Point(240, 103)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(8, 16)
        Me.Label43.TabIndex = 438
        Me.Label43.Text = "-------"
        '
        'OutCheckTime2
        '
        Me.OutCheckTime2.EditValue = New Date(CType(0, Long))
        Me.OutCheckTime2.Location = New System.Drawing.Point(332, 98)
        Me.OutCheckTime2.Name = "OutCheckTime2"
        Me.OutCheckTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutCheckTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.OutCheckTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutCheckTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutCheckTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutCheckTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutCheckTime2.Properties.UseCtrlIncrement = False
        Me.OutCheckTime2.Size = New System.Drawing.Size(70, 21)
        Me.OutCheckTime2.TabIndex = 36
        '
        'OutCheckDate2
        '
        Me.OutCheckDate2.EditValue = ""
        Me.OutCheckDate2.Location = New System.Drawing.Point(250, 98)
        Me.OutCheckDate2.Name = "OutCheckDate2"
        Me.OutCheckDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutCheckDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.OutCheckDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutCheckDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutCheckDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutCheckDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutCheckDate2.Size = New System.Drawing.Size(84, 21)
        Me.OutCheckDate2.TabIndex = 35
        '
        'B_OutCheckPerson
        '
        Me.B_OutCheckPerson.EditValue = ""
        Me.B_OutCheckPerson.Location = New System.Drawing.Point(450, 98)
        Me.B_OutCheckPerson.Name = "B_OutCheckPerson"
        Me.B_OutCheckPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutCheckPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_OutCheckPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_OutCheckPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OutCheckPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OutCheckPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OutCheckPerson.Size = New System.Drawing.Size(68, 21)
        Me.B_OutCheckPerson.TabIndex = 37
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label44.Location = New System.Drawing.Point(402, 102)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(56, 16)
        Me.Label44.TabIndex = 434
        Me.Label44.Text = "检验人："
        '
        'B_OutCheckNo
        '
        Me.B_OutCheckNo.EditValue = ""
        Me.B_OutCheckNo.Location = New System.Drawing.Point(568, 98)
        Me.B_OutCheckNo.Name = "B_OutCheckNo"
        Me.B_OutCheckNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutCheckNo.Size = New System.Drawing.Size(60, 21)
        Me.B_OutCheckNo.TabIndex = 38
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label45.Location = New System.Drawing.Point(520, 102)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(56, 16)
        Me.Label45.TabIndex = 432
        Me.Label45.Text = "检验号："
        '
        'B_OutCheckState
        '
        Me.B_OutCheckState.EditValue = ""
        Me.B_OutCheckState.Location = New System.Drawing.Point(688, 98)
        Me.B_OutCheckState.Name = "B_OutCheckState"
        Me.B_OutCheckState.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutCheckState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.B_OutCheckState.Properties.Items.AddRange(New Object() {"", "0/未出库检验", "1/已出库检验", "2/出库检验未通过"})
        Me.B_OutCheckState.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_OutCheckState.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OutCheckState.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OutCheckState.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OutCheckState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_OutCheckState.Size = New System.Drawing.Size(88, 21)
        Me.B_OutCheckState.TabIndex = 39
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label47.Location = New System.Drawing.Point(628, 102)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 16)
        Me.Label47.TabIndex = 430
        Me.Label47.Text = "检验状态："
        '
        'OutTime1
        '
        Me.OutTime1.EditValue = New Date(CType(0, Long))
        Me.OutTime1.Location = New System.Drawing.Point(170, 120)
        Me.OutTime1.Name = "OutTime1"
        Me.OutTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.OutTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutTime1.Properties.UseCtrlIncrement = False
        Me.OutTime1.Size = New System.Drawing.Size(70, 21)
        Me.OutTime1.TabIndex = 41
        '
        'OutDate1
        '
        Me.OutDate1.EditValue = ""
        Me.OutDate1.Location = New System.Drawing.Point(88, 120)
        Me.OutDate1.Name = "OutDate1"
        Me.OutDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.OutDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutDate1.Size = New System.Drawing.Size(84, 21)
        Me.OutDate1.TabIndex = 40
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label48.Location = New System.Drawing.Point(240, 124)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(8, 16)
        Me.Label48.TabIndex = 427
        Me.Label48.Text = "-------"
        '
        'OutTime2
        '
        Me.OutTime2.EditValue = New Date(CType(0, Long))
        Me.OutTime2.Location = New System.Drawing.Point(332, 120)
        Me.OutTime2.Name = "OutTime2"
        Me.OutTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.OutTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutTime2.Properties.UseCtrlIncrement = False
        Me.OutTime2.Size = New System.Drawing.Size(70, 21)
        Me.OutTime2.TabIndex = 43
        '
        'OutDate2
        '
        Me.OutDate2.EditValue = ""
        Me.OutDate2.Location = New System.Drawing.Point(250, 120)
        Me.OutDate2.Name = "OutDate2"
        Me.OutDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OutDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.OutDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.OutDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.OutDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OutDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.OutDate2.Size = New System.Drawing.Size(84, 21)
        Me.OutDate2.TabIndex = 42
        '
        'B_OutPerson
        '
        Me.B_OutPerson.EditValue = ""
        Me.B_OutPerson.Location = New System.Drawing.Point(450, 120)
        Me.B_OutPerson.Name = "B_OutPerson"
        Me.B_OutPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_OutPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_OutPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OutPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OutPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OutPerson.Size = New System.Drawing.Size(68, 21)
        Me.B_OutPerson.TabIndex = 44
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label49.Location = New System.Drawing.Point(402, 124)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(56, 16)
        Me.Label49.TabIndex = 423
        Me.Label49.Text = "出库人："
        '
        'T_OutNo
        '
        Me.T_OutNo.EditValue = ""
        Me.T_OutNo.Location = New System.Drawing.Point(568, 120)
        Me.T_OutNo.Name = "T_OutNo"
        Me.T_OutNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OutNo.Size = New System.Drawing.Size(60, 21)
        Me.T_OutNo.TabIndex = 45
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label50.Location = New System.Drawing.Point(520, 124)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(56, 16)
        Me.Label50.TabIndex = 421
        Me.Label50.Text = "出库号："
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label51.Location = New System.Drawing.Point(2, 124)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(96, 16)
        Me.Label51.TabIndex = 420
        Me.Label51.Text = "出 库  时 间："
        '
        'B_OutState
        '
        Me.B_OutState.EditValue = ""
        Me.B_OutState.Location = New System.Drawing.Point(688, 120)
        Me.B_OutState.Name = "B_OutState"
        Me.B_OutState.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OutState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.B_OutState.Properties.Items.AddRange(New Object() {"", "0/未出库", "1/已出库"})
        Me.B_OutState.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_OutState.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OutState.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OutState.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OutState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_OutState.Size = New System.Drawing.Size(88, 21)
        Me.B_OutState.TabIndex = 46
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label52.Location = New System.Drawing.Point(628, 124)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(72, 16)
        Me.Label52.TabIndex = 418
        Me.Label52.Text = "出库状态："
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
        Me.MoveTime1.Size = New System.Drawing.Size(70, 21)
        Me.MoveTime1.TabIndex = 27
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
        Me.MoveDate1.TabIndex = 26
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.Location = New System.Drawing.Point(240, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(8, 16)
        Me.Label18.TabIndex = 408
        Me.Label18.Text = "-------"
        '
        'MoveTime2
        '
        Me.MoveTime2.EditValue = New Date(CType(0, Long))
        Me.MoveTime2.Location = New System.Drawing.Point(332, 76)
        Me.MoveTime2.Name = "MoveTime2"
        Me.MoveTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.MoveTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveTime2.Properties.UseCtrlIncrement = False
        Me.MoveTime2.Size = New System.Drawing.Size(70, 21)
        Me.MoveTime2.TabIndex = 29
        '
        'MoveDate2
        '
        Me.MoveDate2.EditValue = ""
        Me.MoveDate2.Location = New System.Drawing.Point(250, 76)
        Me.MoveDate2.Name = "MoveDate2"
        Me.MoveDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MoveDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MoveDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.MoveDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MoveDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MoveDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MoveDate2.Size = New System.Drawing.Size(84, 21)
        Me.MoveDate2.TabIndex = 28
        '
        'B_MovePerson
        '
        Me.B_MovePerson.EditValue = ""
        Me.B_MovePerson.Location = New System.Drawing.Point(450, 76)
        Me.B_MovePerson.Name = "B_MovePerson"
        Me.B_MovePerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_MovePerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_MovePerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_MovePerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_MovePerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_MovePerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_MovePerson.Size = New System.Drawing.Size(68, 21)
        Me.B_MovePerson.TabIndex = 30
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label19.Location = New System.Drawing.Point(402, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 16)
        Me.Label19.TabIndex = 404
        Me.Label19.Text = "移库人："
        '
        'B_InPerson
        '
        Me.B_InPerson.EditValue = ""
        Me.B_InPerson.Location = New System.Drawing.Point(450, 54)
        Me.B_InPerson.Name = "B_InPerson"
        Me.B_InPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_InPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_InPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_InPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InPerson.Size = New System.Drawing.Size(68, 21)
        Me.B_InPerson.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Location = New System.Drawing.Point(402, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 402
        Me.Label1.Text = "入库人："
        '
        't_MoveNo
        '
        Me.t_MoveNo.EditValue = ""
        Me.t_MoveNo.Location = New System.Drawing.Point(568, 76)
        Me.t_MoveNo.Name = "t_MoveNo"
        Me.t_MoveNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_MoveNo.Size = New System.Drawing.Size(60, 21)
        Me.t_MoveNo.TabIndex = 31
        '
        't_InNo
        '
        Me.t_InNo.EditValue = ""
        Me.t_InNo.Location = New System.Drawing.Point(568, 54)
        Me.t_InNo.Name = "t_InNo"
        Me.t_InNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_InNo.Size = New System.Drawing.Size(60, 21)
        Me.t_InNo.TabIndex = 17
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.Location = New System.Drawing.Point(520, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 16)
        Me.Label27.TabIndex = 399
        Me.Label27.Text = "移库号："
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label25.Location = New System.Drawing.Point(520, 58)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 16)
        Me.Label25.TabIndex = 398
        Me.Label25.Text = "入库号："
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Location = New System.Drawing.Point(2, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 16)
        Me.Label5.TabIndex = 397
        Me.Label5.Text = "移 库  时 间："
        '
        'C_MoveFlag
        '
        Me.C_MoveFlag.EditValue = ""
        Me.C_MoveFlag.Location = New System.Drawing.Point(688, 76)
        Me.C_MoveFlag.Name = "C_MoveFlag"
        Me.C_MoveFlag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_MoveFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_MoveFlag.Properties.Items.AddRange(New Object() {"", "0/未移库", "1/已移库"})
        Me.C_MoveFlag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_MoveFlag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_MoveFlag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_MoveFlag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_MoveFlag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.C_MoveFlag.Size = New System.Drawing.Size(88, 21)
        Me.C_MoveFlag.TabIndex = 32
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label24.Location = New System.Drawing.Point(628, 80)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 16)
        Me.Label24.TabIndex = 395
        Me.Label24.Text = "移库状态："
        '
        'C_Inflag
        '
        Me.C_Inflag.EditValue = ""
        Me.C_Inflag.Location = New System.Drawing.Point(688, 54)
        Me.C_Inflag.Name = "C_Inflag"
        Me.C_Inflag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_Inflag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_Inflag.Properties.Items.AddRange(New Object() {"", "0/未入库", "1/已入库"})
        Me.C_Inflag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_Inflag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_Inflag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_Inflag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_Inflag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.C_Inflag.Size = New System.Drawing.Size(88, 21)
        Me.C_Inflag.TabIndex = 18
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label33.Location = New System.Drawing.Point(628, 58)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 16)
        Me.Label33.TabIndex = 393
        Me.Label33.Text = "入库状态："
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.Location = New System.Drawing.Point(240, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 16)
        Me.Label8.TabIndex = 392
        Me.Label8.Text = "-------"
        '
        'InTime2
        '
        Me.InTime2.EditValue = New Date(CType(0, Long))
        Me.InTime2.Location = New System.Drawing.Point(332, 54)
        Me.InTime2.Name = "InTime2"
        Me.InTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.InTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InTime2.Properties.UseCtrlIncrement = False
        Me.InTime2.Size = New System.Drawing.Size(70, 21)
        Me.InTime2.TabIndex = 15
        '
        'InDate2
        '
        Me.InDate2.EditValue = ""
        Me.InDate2.Location = New System.Drawing.Point(250, 54)
        Me.InDate2.Name = "InDate2"
        Me.InDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InDate2.Size = New System.Drawing.Size(84, 21)
        Me.InDate2.TabIndex = 14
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
        Me.InTime1.Size = New System.Drawing.Size(70, 21)
        Me.InTime1.TabIndex = 13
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
        Me.InDate1.TabIndex = 12
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(2, 56)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 16)
        Me.Label23.TabIndex = 389
        Me.Label23.Text = "实际入库时间："
        '
        'B_clear
        '
        Me.B_clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_clear.Appearance.Options.UseForeColor = True
        Me.B_clear.Location = New System.Drawing.Point(648, 144)
        Me.B_clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_clear.Name = "B_clear"
        Me.B_clear.Size = New System.Drawing.Size(60, 25)
        Me.B_clear.TabIndex = 52
        Me.B_clear.Text = "清空"
        '
        'B_Enter
        '
        Me.B_Enter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Enter.Appearance.Options.UseForeColor = True
        Me.B_Enter.Location = New System.Drawing.Point(579, 144)
        Me.B_Enter.LookAndFeel.SkinName = "Money Twins"
        Me.B_Enter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Enter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Enter.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Enter.Name = "B_Enter"
        Me.B_Enter.Size = New System.Drawing.Size(64, 25)
        Me.B_Enter.TabIndex = 51
        Me.B_Enter.Text = "查询"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(712, 144)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 53
        Me.B_Exit.Text = "退出"
        '
        'FormGoodsInStat
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(784, 563)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormGoodsInStat"
        Me.Text = "货物统计"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.T_vol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_weight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.B_SalverNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_BillNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InCheckDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_InCheckPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_InCheckState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_GoodsType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Storage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InCheckTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InCheckTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InCheckDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_InCheckNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.B_InPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_MoveNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_InNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_MoveFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Inflag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
