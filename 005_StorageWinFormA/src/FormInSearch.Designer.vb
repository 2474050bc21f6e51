Partial Class FormInSearch
    Inherits StorageCommonA.FormCss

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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T_OrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_billno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents B_Customer As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents B_State As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents RInTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents RInDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents RInTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents RInDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents B_InAttemper As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Person As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents InTime2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents InTime1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents InDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Count As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.InTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.InDate2 = New DevExpress.XtraEditors.DateEdit
        Me.InTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.InDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.B_Person = New DevExpress.XtraEditors.ButtonEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.B_State = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.RInTime2 = New DevExpress.XtraEditors.TimeEdit
        Me.RInDate2 = New DevExpress.XtraEditors.DateEdit
        Me.RInTime1 = New DevExpress.XtraEditors.TimeEdit
        Me.RInDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.T_OrderNo = New DevExpress.XtraEditors.TextEdit
        Me.T_billno = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.时间控件 = New System.Windows.Forms.Label
        Me.B_Customer = New DevExpress.XtraEditors.ButtonEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.T_Count = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.B_InAttemper = New DevExpress.XtraEditors.SimpleButton
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Person.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_State.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RInTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RInDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RInTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RInDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.InTime2)
        Me.GroupBox1.Controls.Add(Me.InDate2)
        Me.GroupBox1.Controls.Add(Me.InTime1)
        Me.GroupBox1.Controls.Add(Me.InDate1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.B_Person)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.B_State)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.RInTime2)
        Me.GroupBox1.Controls.Add(Me.RInDate2)
        Me.GroupBox1.Controls.Add(Me.RInTime1)
        Me.GroupBox1.Controls.Add(Me.RInDate1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.T_OrderNo)
        Me.GroupBox1.Controls.Add(Me.T_billno)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Controls.Add(Me.B_Customer)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(600, 80)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'InTime2
        '
        Me.InTime2.EditValue = New Date(CType(0, Long))
        Me.InTime2.Location = New System.Drawing.Point(392, 32)
        Me.InTime2.Name = "InTime2"
        Me.InTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InTime2.Properties.UseCtrlIncrement = False
        Me.InTime2.Size = New System.Drawing.Size(70, 21)
        Me.InTime2.TabIndex = 11
        '
        'InDate2
        '
        Me.InDate2.EditValue = ""
        Me.InDate2.Location = New System.Drawing.Point(310, 32)
        Me.InDate2.Name = "InDate2"
        Me.InDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.InDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InDate2.Size = New System.Drawing.Size(84, 21)
        Me.InDate2.TabIndex = 10
        '
        'InTime1
        '
        Me.InTime1.EditValue = New Date(CType(0, Long))
        Me.InTime1.Location = New System.Drawing.Point(171, 32)
        Me.InTime1.Name = "InTime1"
        Me.InTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InTime1.Properties.UseCtrlIncrement = False
        Me.InTime1.Size = New System.Drawing.Size(70, 21)
        Me.InTime1.TabIndex = 9
        '
        'InDate1
        '
        Me.InDate1.EditValue = ""
        Me.InDate1.Location = New System.Drawing.Point(88, 32)
        Me.InDate1.Name = "InDate1"
        Me.InDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.InDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.InDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.InDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.InDate1.Size = New System.Drawing.Size(84, 21)
        Me.InDate1.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(4, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 364
        Me.Label3.Text = "录 入  时 间："
        '
        'B_Person
        '
        Me.B_Person.EditValue = ""
        Me.B_Person.Location = New System.Drawing.Point(517, 32)
        Me.B_Person.Name = "B_Person"
        Me.B_Person.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Person.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_Person.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Person.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Person.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Person.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Person.Size = New System.Drawing.Size(74, 21)
        Me.B_Person.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(467, 37)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 16)
        Me.Label21.TabIndex = 348
        Me.Label21.Text = "销售人："
        '
        'B_State
        '
        Me.B_State.EditValue = ""
        Me.B_State.Location = New System.Drawing.Point(517, 54)
        Me.B_State.Name = "B_State"
        Me.B_State.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_State.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.B_State.Properties.Items.AddRange(New Object() {"", "未入库", "部分已入库", "已全部入库", "部分已出库", "已全部出库"})
        Me.B_State.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_State.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_State.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_State.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_State.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_State.Size = New System.Drawing.Size(74, 21)
        Me.B_State.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(467, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 231
        Me.Label4.Text = "状  态："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(243, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 16)
        Me.Label1.TabIndex = 228
        Me.Label1.Text = "------------"
        '
        'RInTime2
        '
        Me.RInTime2.EditValue = New Date(CType(0, Long))
        Me.RInTime2.Location = New System.Drawing.Point(392, 54)
        Me.RInTime2.Name = "RInTime2"
        Me.RInTime2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RInTime2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.RInTime2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.RInTime2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RInTime2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RInTime2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.RInTime2.Properties.UseCtrlIncrement = False
        Me.RInTime2.Size = New System.Drawing.Size(70, 21)
        Me.RInTime2.TabIndex = 16
        '
        'RInDate2
        '
        Me.RInDate2.EditValue = ""
        Me.RInDate2.Location = New System.Drawing.Point(310, 54)
        Me.RInDate2.Name = "RInDate2"
        Me.RInDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RInDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RInDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.RInDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RInDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RInDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.RInDate2.Size = New System.Drawing.Size(84, 21)
        Me.RInDate2.TabIndex = 15
        '
        'RInTime1
        '
        Me.RInTime1.EditValue = New Date(CType(0, Long))
        Me.RInTime1.Location = New System.Drawing.Point(171, 54)
        Me.RInTime1.Name = "RInTime1"
        Me.RInTime1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RInTime1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.RInTime1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.RInTime1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RInTime1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RInTime1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.RInTime1.Properties.UseCtrlIncrement = False
        Me.RInTime1.Size = New System.Drawing.Size(70, 21)
        Me.RInTime1.TabIndex = 14
        '
        'RInDate1
        '
        Me.RInDate1.EditValue = ""
        Me.RInDate1.Location = New System.Drawing.Point(88, 54)
        Me.RInDate1.Name = "RInDate1"
        Me.RInDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RInDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RInDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.RInDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RInDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RInDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.RInDate1.Size = New System.Drawing.Size(84, 21)
        Me.RInDate1.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(4, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 189
        Me.Label10.Text = "预计入库时间："
        '
        'T_OrderNo
        '
        Me.T_OrderNo.EditValue = ""
        Me.T_OrderNo.Location = New System.Drawing.Point(88, 10)
        Me.T_OrderNo.Name = "T_OrderNo"
        Me.T_OrderNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OrderNo.Size = New System.Drawing.Size(96, 21)
        Me.T_OrderNo.TabIndex = 1
        '
        'T_billno
        '
        Me.T_billno.EditValue = ""
        Me.T_billno.Location = New System.Drawing.Point(240, 10)
        Me.T_billno.Name = "T_billno"
        Me.T_billno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_billno.Size = New System.Drawing.Size(83, 21)
        Me.T_billno.TabIndex = 2
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(189, 14)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 16)
        Me.Label38.TabIndex = 181
        Me.Label38.Text = "委托号："
        '
        '时间控件
        '
        Me.时间控件.Location = New System.Drawing.Point(4, 14)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(96, 16)
        Me.时间控件.TabIndex = 180
        Me.时间控件.Text = "订   单   号："
        '
        'B_Customer
        '
        Me.B_Customer.EditValue = ""
        Me.B_Customer.Location = New System.Drawing.Point(392, 10)
        Me.B_Customer.Name = "B_Customer"
        Me.B_Customer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Customer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_Customer.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Customer.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Customer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Customer.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Customer.Properties.ReadOnly = True
        Me.B_Customer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_Customer.Size = New System.Drawing.Size(199, 21)
        Me.B_Customer.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(328, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 16)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "货主名称："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.T_Count)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.B_InAttemper)
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Clear)
        Me.GroupBox2.Controls.Add(Me.B_Search)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 74)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(600, 38)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'T_Count
        '
        Me.T_Count.Location = New System.Drawing.Point(56, 15)
        Me.T_Count.Name = "T_Count"
        Me.T_Count.Size = New System.Drawing.Size(56, 16)
        Me.T_Count.TabIndex = 39
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(4, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 16)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "总票数："
        '
        'B_InAttemper
        '
        Me.B_InAttemper.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_InAttemper.Appearance.Options.UseForeColor = True
        Me.B_InAttemper.Location = New System.Drawing.Point(232, 8)
        Me.B_InAttemper.LookAndFeel.SkinName = "Money Twins"
        Me.B_InAttemper.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_InAttemper.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_InAttemper.LookAndFeel.UseWindowsXPTheme = False
        Me.B_InAttemper.Name = "B_InAttemper"
        Me.B_InAttemper.Size = New System.Drawing.Size(64, 25)
        Me.B_InAttemper.TabIndex = 19
        Me.B_InAttemper.Text = "入库调度"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(408, 8)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 21
        Me.B_Exit.Text = "退出"
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(320, 8)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(60, 25)
        Me.B_Clear.TabIndex = 20
        Me.B_Clear.Text = "清除"
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(144, 8)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(60, 25)
        Me.B_Search.TabIndex = 18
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
        Me.DataGrid1.Location = New System.Drawing.Point(4, 112)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(600, 320)
        Me.DataGrid1.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(243, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.TabIndex = 365
        Me.Label2.Text = "------------"
        '
        'FormInSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(606, 433)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormInSearch"
        Me.Text = "入库查询"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.InTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Person.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_State.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RInTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RInDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RInTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RInDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
