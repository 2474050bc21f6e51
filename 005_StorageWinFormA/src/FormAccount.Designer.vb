Partial Class FormAccount

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents B_amend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Value As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents T_vol As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TimeEdit1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T_OrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_billno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents B_Customer As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents T_weight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Amount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TimeEdit6 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEdit7 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_ReShow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_State As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DateEdit5 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit7 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit3 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TimeEdit8 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEdit5 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEdit4 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEdit2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEdit3 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents t_FeeWay As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents T_GoodsNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TimeEdit9 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents DateEdit9 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TimeEdit10 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents B_Person As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DateEdit10 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit4 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit6 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit8 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents B_InputPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents T_Count As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents T_GoodsName As DevExpress.XtraEditors.TextEdit

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.T_Count = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton
        Me.B_amend = New DevExpress.XtraEditors.SimpleButton
        Me.B_Delete = New DevExpress.XtraEditors.SimpleButton
        Me.B_ReShow = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.T_GoodsName = New DevExpress.XtraEditors.TextEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.B_InputPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.DateEdit8 = New DevExpress.XtraEditors.DateEdit
        Me.DateEdit6 = New DevExpress.XtraEditors.DateEdit
        Me.DateEdit4 = New DevExpress.XtraEditors.DateEdit
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit
        Me.DateEdit10 = New DevExpress.XtraEditors.DateEdit
        Me.B_Person = New DevExpress.XtraEditors.ButtonEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.TimeEdit9 = New DevExpress.XtraEditors.TimeEdit
        Me.DateEdit9 = New DevExpress.XtraEditors.DateEdit
        Me.TimeEdit10 = New DevExpress.XtraEditors.TimeEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.T_GoodsNo = New DevExpress.XtraEditors.TextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.t_FeeWay = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.B_State = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TimeEdit8 = New DevExpress.XtraEditors.TimeEdit
        Me.TimeEdit6 = New DevExpress.XtraEditors.TimeEdit
        Me.TimeEdit7 = New DevExpress.XtraEditors.TimeEdit
        Me.TimeEdit5 = New DevExpress.XtraEditors.TimeEdit
        Me.DateEdit5 = New DevExpress.XtraEditors.DateEdit
        Me.DateEdit7 = New DevExpress.XtraEditors.DateEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.T_Amount = New DevExpress.XtraEditors.TextEdit
        Me.T_weight = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TimeEdit4 = New DevExpress.XtraEditors.TimeEdit
        Me.TimeEdit2 = New DevExpress.XtraEditors.TimeEdit
        Me.T_Value = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.T_vol = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TimeEdit3 = New DevExpress.XtraEditors.TimeEdit
        Me.TimeEdit1 = New DevExpress.XtraEditors.TimeEdit
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit
        Me.DateEdit3 = New DevExpress.XtraEditors.DateEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.T_OrderNo = New DevExpress.XtraEditors.TextEdit
        Me.T_billno = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.时间控件 = New System.Windows.Forms.Label
        Me.B_Customer = New DevExpress.XtraEditors.ButtonEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_InputPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Person.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_GoodsNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_FeeWay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_State.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_weight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Value.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_vol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.DataGrid1.Location = New System.Drawing.Point(4, 180)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(722, 306)
        Me.DataGrid1.TabIndex = 4
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.T_Count)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.B_Clear)
        Me.GroupBox3.Controls.Add(Me.B_Exit)
        Me.GroupBox3.Controls.Add(Me.B_Search)
        Me.GroupBox3.Controls.Add(Me.B_amend)
        Me.GroupBox3.Controls.Add(Me.B_Delete)
        Me.GroupBox3.Controls.Add(Me.B_ReShow)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 142)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(722, 36)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        '
        'T_Count
        '
        Me.T_Count.Location = New System.Drawing.Point(48, 16)
        Me.T_Count.Name = "T_Count"
        Me.T_Count.Size = New System.Drawing.Size(40, 16)
        Me.T_Count.TabIndex = 357
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(4, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 16)
        Me.Label26.TabIndex = 356
        Me.Label26.Text = "总票数："
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(288, 8)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(60, 25)
        Me.B_Clear.TabIndex = 36
        Me.B_Clear.Text = "清除"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(528, 8)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 39
        Me.B_Exit.Text = "退出"
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(128, 8)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(60, 25)
        Me.B_Search.TabIndex = 34
        Me.B_Search.Text = "查询"
        '
        'B_amend
        '
        Me.B_amend.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_amend.Appearance.Options.UseForeColor = True
        Me.B_amend.Location = New System.Drawing.Point(448, 8)
        Me.B_amend.LookAndFeel.SkinName = "Money Twins"
        Me.B_amend.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_amend.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_amend.LookAndFeel.UseWindowsXPTheme = False
        Me.B_amend.Name = "B_amend"
        Me.B_amend.Size = New System.Drawing.Size(60, 25)
        Me.B_amend.TabIndex = 38
        Me.B_amend.Text = "修改"
        '
        'B_Delete
        '
        Me.B_Delete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Delete.Appearance.Options.UseForeColor = True
        Me.B_Delete.Location = New System.Drawing.Point(368, 8)
        Me.B_Delete.LookAndFeel.SkinName = "Money Twins"
        Me.B_Delete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Delete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Delete.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(60, 25)
        Me.B_Delete.TabIndex = 37
        Me.B_Delete.Text = "删除"
        '
        'B_ReShow
        '
        Me.B_ReShow.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_ReShow.Appearance.Options.UseForeColor = True
        Me.B_ReShow.Location = New System.Drawing.Point(208, 8)
        Me.B_ReShow.LookAndFeel.SkinName = "Money Twins"
        Me.B_ReShow.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_ReShow.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_ReShow.LookAndFeel.UseWindowsXPTheme = False
        Me.B_ReShow.Name = "B_ReShow"
        Me.B_ReShow.Size = New System.Drawing.Size(60, 25)
        Me.B_ReShow.TabIndex = 35
        Me.B_ReShow.Text = "刷新"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_GoodsName)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.B_InputPerson)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.DateEdit8)
        Me.GroupBox1.Controls.Add(Me.DateEdit6)
        Me.GroupBox1.Controls.Add(Me.DateEdit4)
        Me.GroupBox1.Controls.Add(Me.DateEdit2)
        Me.GroupBox1.Controls.Add(Me.DateEdit10)
        Me.GroupBox1.Controls.Add(Me.B_Person)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.TimeEdit9)
        Me.GroupBox1.Controls.Add(Me.DateEdit9)
        Me.GroupBox1.Controls.Add(Me.TimeEdit10)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.T_GoodsNo)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.t_FeeWay)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.B_State)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TimeEdit8)
        Me.GroupBox1.Controls.Add(Me.TimeEdit6)
        Me.GroupBox1.Controls.Add(Me.TimeEdit7)
        Me.GroupBox1.Controls.Add(Me.TimeEdit5)
        Me.GroupBox1.Controls.Add(Me.DateEdit5)
        Me.GroupBox1.Controls.Add(Me.DateEdit7)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.T_Amount)
        Me.GroupBox1.Controls.Add(Me.T_weight)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TimeEdit4)
        Me.GroupBox1.Controls.Add(Me.TimeEdit2)
        Me.GroupBox1.Controls.Add(Me.T_Value)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.T_vol)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TimeEdit3)
        Me.GroupBox1.Controls.Add(Me.TimeEdit1)
        Me.GroupBox1.Controls.Add(Me.DateEdit1)
        Me.GroupBox1.Controls.Add(Me.DateEdit3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.T_OrderNo)
        Me.GroupBox1.Controls.Add(Me.T_billno)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Controls.Add(Me.B_Customer)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(722, 146)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'T_GoodsName
        '
        Me.T_GoodsName.EditValue = ""
        Me.T_GoodsName.Location = New System.Drawing.Point(616, 118)
        Me.T_GoodsName.Name = "T_GoodsName"
        Me.T_GoodsName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsName.Size = New System.Drawing.Size(80, 21)
        Me.T_GoodsName.TabIndex = 33
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(556, 124)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 16)
        Me.Label25.TabIndex = 355
        Me.Label25.Text = "货物名称："
        '
        'B_InputPerson
        '
        Me.B_InputPerson.EditValue = ""
        Me.B_InputPerson.Location = New System.Drawing.Point(64, 118)
        Me.B_InputPerson.Name = "B_InputPerson"
        Me.B_InputPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_InputPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_InputPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_InputPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InputPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InputPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InputPerson.Size = New System.Drawing.Size(88, 21)
        Me.B_InputPerson.TabIndex = 31
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(4, 122)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 16)
        Me.Label24.TabIndex = 353
        Me.Label24.Text = "录 入 人："
        '
        'DateEdit8
        '
        Me.DateEdit8.EditValue = ""
        Me.DateEdit8.Location = New System.Drawing.Point(404, 96)
        Me.DateEdit8.Name = "DateEdit8"
        Me.DateEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit8.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit8.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit8.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit8.TabIndex = 28
        '
        'DateEdit6
        '
        Me.DateEdit6.EditValue = ""
        Me.DateEdit6.Location = New System.Drawing.Point(404, 74)
        Me.DateEdit6.Name = "DateEdit6"
        Me.DateEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit6.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit6.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit6.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit6.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit6.TabIndex = 22
        '
        'DateEdit4
        '
        Me.DateEdit4.EditValue = ""
        Me.DateEdit4.Location = New System.Drawing.Point(404, 52)
        Me.DateEdit4.Name = "DateEdit4"
        Me.DateEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit4.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit4.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit4.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit4.TabIndex = 16
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = ""
        Me.DateEdit2.Location = New System.Drawing.Point(404, 30)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit2.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit2.TabIndex = 10
        '
        'DateEdit10
        '
        Me.DateEdit10.EditValue = ""
        Me.DateEdit10.Location = New System.Drawing.Point(404, 8)
        Me.DateEdit10.Name = "DateEdit10"
        Me.DateEdit10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit10.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit10.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit10.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit10.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit10.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit10.TabIndex = 4
        '
        'B_Person
        '
        Me.B_Person.EditValue = ""
        Me.B_Person.Location = New System.Drawing.Point(64, 96)
        Me.B_Person.Name = "B_Person"
        Me.B_Person.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Person.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_Person.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Person.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Person.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Person.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Person.Size = New System.Drawing.Size(88, 21)
        Me.B_Person.TabIndex = 25
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(388, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 16)
        Me.Label22.TabIndex = 346
        Me.Label22.Text = "到"
        '
        'TimeEdit9
        '
        Me.TimeEdit9.EditValue = New Date(CType(0, Long))
        Me.TimeEdit9.Location = New System.Drawing.Point(318, 8)
        Me.TimeEdit9.Name = "TimeEdit9"
        Me.TimeEdit9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit9.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit9.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit9.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit9.Properties.UseCtrlIncrement = False
        Me.TimeEdit9.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit9.TabIndex = 3
        '
        'DateEdit9
        '
        Me.DateEdit9.EditValue = ""
        Me.DateEdit9.Location = New System.Drawing.Point(236, 8)
        Me.DateEdit9.Name = "DateEdit9"
        Me.DateEdit9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit9.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit9.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit9.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit9.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit9.TabIndex = 2
        '
        'TimeEdit10
        '
        Me.TimeEdit10.EditValue = New Date(CType(0, Long))
        Me.TimeEdit10.Location = New System.Drawing.Point(486, 8)
        Me.TimeEdit10.Name = "TimeEdit10"
        Me.TimeEdit10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit10.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit10.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit10.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit10.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit10.Properties.UseCtrlIncrement = False
        Me.TimeEdit10.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit10.TabIndex = 5
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(152, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 16)
        Me.Label23.TabIndex = 343
        Me.Label23.Text = "录 入  时 间："
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(4, 102)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 16)
        Me.Label21.TabIndex = 339
        Me.Label21.Text = "销 售 人："
        '
        'T_GoodsNo
        '
        Me.T_GoodsNo.EditValue = ""
        Me.T_GoodsNo.Location = New System.Drawing.Point(616, 96)
        Me.T_GoodsNo.Name = "T_GoodsNo"
        Me.T_GoodsNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsNo.Size = New System.Drawing.Size(80, 21)
        Me.T_GoodsNo.TabIndex = 30
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(556, 100)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 16)
        Me.Label20.TabIndex = 337
        Me.Label20.Text = "货物编号："
        '
        't_FeeWay
        '
        Me.t_FeeWay.EditValue = ""
        Me.t_FeeWay.Location = New System.Drawing.Point(64, 52)
        Me.t_FeeWay.Name = "t_FeeWay"
        Me.t_FeeWay.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_FeeWay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_FeeWay.Properties.Items.AddRange(New Object() {"", "按重量", "按体积", "按库位"})
        Me.t_FeeWay.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_FeeWay.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_FeeWay.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_FeeWay.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_FeeWay.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.t_FeeWay.Size = New System.Drawing.Size(88, 21)
        Me.t_FeeWay.TabIndex = 13
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(4, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 16)
        Me.Label19.TabIndex = 335
        Me.Label19.Text = "计费方式："
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(696, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 16)
        Me.Label17.TabIndex = 333
        Me.Label17.Text = "件"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(696, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.TabIndex = 332
        Me.Label16.Text = "m3"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(696, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 16)
        Me.Label15.TabIndex = 331
        Me.Label15.Text = "kg"
        '
        'B_State
        '
        Me.B_State.EditValue = ""
        Me.B_State.Location = New System.Drawing.Point(64, 74)
        Me.B_State.Name = "B_State"
        Me.B_State.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_State.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.B_State.Properties.Items.AddRange(New Object() {"", "未入库", "部分已入库", "已全部入库", "部分已出库", "已全部出库"})
        Me.B_State.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_State.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_State.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_State.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_State.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_State.Size = New System.Drawing.Size(88, 21)
        Me.B_State.TabIndex = 19
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(4, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 16)
        Me.Label14.TabIndex = 245
        Me.Label14.Text = "状    态："
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(388, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.TabIndex = 244
        Me.Label4.Text = "到"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(388, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 243
        Me.Label5.Text = "到"
        '
        'TimeEdit8
        '
        Me.TimeEdit8.EditValue = New Date(CType(0, Long))
        Me.TimeEdit8.Location = New System.Drawing.Point(486, 96)
        Me.TimeEdit8.Name = "TimeEdit8"
        Me.TimeEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit8.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit8.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit8.Properties.UseCtrlIncrement = False
        Me.TimeEdit8.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit8.TabIndex = 29
        '
        'TimeEdit6
        '
        Me.TimeEdit6.EditValue = New Date(CType(0, Long))
        Me.TimeEdit6.Location = New System.Drawing.Point(486, 74)
        Me.TimeEdit6.Name = "TimeEdit6"
        Me.TimeEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit6.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit6.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit6.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit6.Properties.UseCtrlIncrement = False
        Me.TimeEdit6.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit6.TabIndex = 23
        '
        'TimeEdit7
        '
        Me.TimeEdit7.EditValue = New Date(CType(0, Long))
        Me.TimeEdit7.Location = New System.Drawing.Point(318, 96)
        Me.TimeEdit7.Name = "TimeEdit7"
        Me.TimeEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit7.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit7.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit7.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit7.Properties.UseCtrlIncrement = False
        Me.TimeEdit7.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit7.TabIndex = 27
        '
        'TimeEdit5
        '
        Me.TimeEdit5.EditValue = New Date(CType(0, Long))
        Me.TimeEdit5.Location = New System.Drawing.Point(318, 74)
        Me.TimeEdit5.Name = "TimeEdit5"
        Me.TimeEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit5.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit5.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit5.Properties.UseCtrlIncrement = False
        Me.TimeEdit5.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit5.TabIndex = 21
        '
        'DateEdit5
        '
        Me.DateEdit5.EditValue = ""
        Me.DateEdit5.Location = New System.Drawing.Point(236, 74)
        Me.DateEdit5.Name = "DateEdit5"
        Me.DateEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit5.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit5.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit5.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit5.TabIndex = 20
        '
        'DateEdit7
        '
        Me.DateEdit7.EditValue = ""
        Me.DateEdit7.Location = New System.Drawing.Point(236, 96)
        Me.DateEdit7.Name = "DateEdit7"
        Me.DateEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit7.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit7.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit7.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit7.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit7.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(152, 102)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 16)
        Me.Label12.TabIndex = 238
        Me.Label12.Text = "实际出库时间："
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(152, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 16)
        Me.Label13.TabIndex = 237
        Me.Label13.Text = "实际入库时间："
        '
        'T_Amount
        '
        Me.T_Amount.EditValue = ""
        Me.T_Amount.Location = New System.Drawing.Point(616, 30)
        Me.T_Amount.Name = "T_Amount"
        Me.T_Amount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Amount.Size = New System.Drawing.Size(80, 21)
        Me.T_Amount.TabIndex = 12
        '
        'T_weight
        '
        Me.T_weight.EditValue = ""
        Me.T_weight.Location = New System.Drawing.Point(616, 74)
        Me.T_weight.Name = "T_weight"
        Me.T_weight.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_weight.Size = New System.Drawing.Size(80, 21)
        Me.T_weight.TabIndex = 24
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(556, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 230
        Me.Label7.Text = "重    量："
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(388, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.TabIndex = 229
        Me.Label2.Text = "到"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(388, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 16)
        Me.Label1.TabIndex = 228
        Me.Label1.Text = "到"
        '
        'TimeEdit4
        '
        Me.TimeEdit4.EditValue = New Date(CType(0, Long))
        Me.TimeEdit4.Location = New System.Drawing.Point(486, 52)
        Me.TimeEdit4.Name = "TimeEdit4"
        Me.TimeEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit4.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit4.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit4.Properties.UseCtrlIncrement = False
        Me.TimeEdit4.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit4.TabIndex = 17
        '
        'TimeEdit2
        '
        Me.TimeEdit2.EditValue = New Date(CType(0, Long))
        Me.TimeEdit2.Location = New System.Drawing.Point(486, 30)
        Me.TimeEdit2.Name = "TimeEdit2"
        Me.TimeEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit2.Properties.UseCtrlIncrement = False
        Me.TimeEdit2.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit2.TabIndex = 11
        '
        'T_Value
        '
        Me.T_Value.EditValue = ""
        Me.T_Value.Location = New System.Drawing.Point(616, 8)
        Me.T_Value.Name = "T_Value"
        Me.T_Value.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Value.Size = New System.Drawing.Size(80, 21)
        Me.T_Value.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(556, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 16)
        Me.Label11.TabIndex = 223
        Me.Label11.Text = "价    值："
        '
        'T_vol
        '
        Me.T_vol.EditValue = ""
        Me.T_vol.Location = New System.Drawing.Point(616, 52)
        Me.T_vol.Name = "T_vol"
        Me.T_vol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_vol.Size = New System.Drawing.Size(80, 21)
        Me.T_vol.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(556, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 221
        Me.Label9.Text = "体    积："
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(556, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 217
        Me.Label6.Text = "数    量："
        '
        'TimeEdit3
        '
        Me.TimeEdit3.EditValue = New Date(CType(0, Long))
        Me.TimeEdit3.Location = New System.Drawing.Point(318, 52)
        Me.TimeEdit3.Name = "TimeEdit3"
        Me.TimeEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit3.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit3.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit3.Properties.UseCtrlIncrement = False
        Me.TimeEdit3.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit3.TabIndex = 15
        '
        'TimeEdit1
        '
        Me.TimeEdit1.EditValue = New Date(CType(0, Long))
        Me.TimeEdit1.Location = New System.Drawing.Point(318, 30)
        Me.TimeEdit1.Name = "TimeEdit1"
        Me.TimeEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit1.Properties.UseCtrlIncrement = False
        Me.TimeEdit1.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit1.TabIndex = 9
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = ""
        Me.DateEdit1.Location = New System.Drawing.Point(236, 30)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit1.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit1.TabIndex = 8
        '
        'DateEdit3
        '
        Me.DateEdit3.EditValue = ""
        Me.DateEdit3.Location = New System.Drawing.Point(236, 52)
        Me.DateEdit3.Name = "DateEdit3"
        Me.DateEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit3.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit3.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit3.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit3.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(152, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 191
        Me.Label3.Text = "预计出库时间："
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(152, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 189
        Me.Label10.Text = "预计入库时间："
        '
        'T_OrderNo
        '
        Me.T_OrderNo.EditValue = ""
        Me.T_OrderNo.Location = New System.Drawing.Point(64, 30)
        Me.T_OrderNo.Name = "T_OrderNo"
        Me.T_OrderNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OrderNo.Size = New System.Drawing.Size(88, 21)
        Me.T_OrderNo.TabIndex = 7
        '
        'T_billno
        '
        Me.T_billno.EditValue = ""
        Me.T_billno.Location = New System.Drawing.Point(64, 8)
        Me.T_billno.Name = "T_billno"
        Me.T_billno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_billno.Size = New System.Drawing.Size(88, 21)
        Me.T_billno.TabIndex = 1
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(4, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(72, 16)
        Me.Label38.TabIndex = 181
        Me.Label38.Text = "委 托 号："
        '
        '时间控件
        '
        Me.时间控件.Location = New System.Drawing.Point(4, 34)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(72, 16)
        Me.时间控件.TabIndex = 180
        Me.时间控件.Text = "订 单 号："
        '
        'B_Customer
        '
        Me.B_Customer.EditValue = ""
        Me.B_Customer.Location = New System.Drawing.Point(236, 118)
        Me.B_Customer.Name = "B_Customer"
        Me.B_Customer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Customer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_Customer.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Customer.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Customer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Customer.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Customer.Size = New System.Drawing.Size(320, 21)
        Me.B_Customer.TabIndex = 32
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(152, 122)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "货 主  名 称："
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(700, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 16)
        Me.Label18.TabIndex = 334
        Me.Label18.Text = "元"
        '
        'FormAccount
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(730, 489)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.DataGrid1)
        Me.Name = "FormAccount"
        Me.Text = "订单管理"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_InputPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Person.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_GoodsNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_FeeWay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_State.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_weight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_vol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
