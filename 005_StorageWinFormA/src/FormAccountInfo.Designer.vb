Partial Class FormAccountInfo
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    'Windows 窗体设计器需要以下过程
    '可以使用 Windows 窗体设计器修改它。  不要使用代码编辑器修改它。
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Customer As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents T_OrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_billno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TimeEdit1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEdit2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents T_Value As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Amount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t_FeeWay As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents b_exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b_clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Goods As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Fee As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents t_id As System.Windows.Forms.Label
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents DataGrid2 As MyControl.myDataGrid
    Friend WithEvents B_delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_amend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Add As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_FeeDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_FeeAmend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_FeeAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents T_weight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents T_Person As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Tel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents B_Person As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents m_memo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents T_vol As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TimeEdit3 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents DateEdit3 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents T_Address As DevExpress.XtraEditors.TextEdit
    Friend WithEvents B_GoodsReShow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_FeeReShow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents T_Units As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DataGrid3 As MyControl.myDataGrid
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.T_Units = New DevExpress.XtraEditors.ComboBoxEdit
        Me.T_Address = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TimeEdit3 = New DevExpress.XtraEditors.TimeEdit
        Me.DateEdit3 = New DevExpress.XtraEditors.DateEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.B_Person = New DevExpress.XtraEditors.ButtonEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.T_Tel = New DevExpress.XtraEditors.TextEdit
        Me.T_Person = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.T_weight = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.T_Value = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.T_Amount = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TimeEdit2 = New DevExpress.XtraEditors.TimeEdit
        Me.TimeEdit1 = New DevExpress.XtraEditors.TimeEdit
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.T_OrderNo = New DevExpress.XtraEditors.TextEdit
        Me.T_billno = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.时间控件 = New System.Windows.Forms.Label
        Me.B_Customer = New DevExpress.XtraEditors.ButtonEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.t_FeeWay = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.T_vol = New DevExpress.XtraEditors.TextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.m_memo = New DevExpress.XtraEditors.MemoEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.Goods = New DevExpress.XtraTab.XtraTabPage
        Me.B_GoodsReShow = New DevExpress.XtraEditors.SimpleButton
        Me.B_delete = New DevExpress.XtraEditors.SimpleButton
        Me.B_amend = New DevExpress.XtraEditors.SimpleButton
        Me.B_Add = New DevExpress.XtraEditors.SimpleButton
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.Fee = New DevExpress.XtraTab.XtraTabPage
        Me.B_FeeReShow = New DevExpress.XtraEditors.SimpleButton
        Me.B_FeeDelete = New DevExpress.XtraEditors.SimpleButton
        Me.B_FeeAmend = New DevExpress.XtraEditors.SimpleButton
        Me.B_FeeAdd = New DevExpress.XtraEditors.SimpleButton
        Me.DataGrid2 = New MyControl.myDataGrid
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.DataGrid3 = New MyControl.myDataGrid
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.t_id = New System.Windows.Forms.Label
        Me.b_exit = New DevExpress.XtraEditors.SimpleButton
        Me.b_clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_save = New DevExpress.XtraEditors.SimpleButton
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_Units.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Address.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Person.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Tel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Person.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_weight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Value.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_FeeWay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_vol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_memo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.Goods.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Fee.SuspendLayout()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_Units)
        Me.GroupBox1.Controls.Add(Me.T_Address)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TimeEdit3)
        Me.GroupBox1.Controls.Add(Me.DateEdit3)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.B_Person)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.T_Tel)
        Me.GroupBox1.Controls.Add(Me.T_Person)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.T_weight)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.T_Value)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.T_Amount)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TimeEdit2)
        Me.GroupBox1.Controls.Add(Me.TimeEdit1)
        Me.GroupBox1.Controls.Add(Me.DateEdit1)
        Me.GroupBox1.Controls.Add(Me.DateEdit2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.T_OrderNo)
        Me.GroupBox1.Controls.Add(Me.T_billno)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Controls.Add(Me.B_Customer)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.t_FeeWay)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.T_vol)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.m_memo)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(564, 148)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'T_Units
        '
        Me.T_Units.EditValue = "件"
        Me.T_Units.Location = New System.Drawing.Point(528, 32)
        Me.T_Units.Name = "T_Units"
        Me.T_Units.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Units.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.T_Units.Properties.Items.AddRange(New Object() {"件", "托"})
        Me.T_Units.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_Units.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_Units.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_Units.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_Units.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.T_Units.Size = New System.Drawing.Size(33, 21)
        Me.T_Units.TabIndex = 359
        '
        'T_Address
        '
        Me.T_Address.EditValue = ""
        Me.T_Address.Location = New System.Drawing.Point(64, 120)
        Me.T_Address.Name = "T_Address"
        Me.T_Address.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Address.Size = New System.Drawing.Size(220, 21)
        Me.T_Address.TabIndex = 357
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 358
        Me.Label1.Text = "地    址："
        '
        'TimeEdit3
        '
        Me.TimeEdit3.EditValue = New Date(CType(0, Long))
        Me.TimeEdit3.Location = New System.Drawing.Point(326, 10)
        Me.TimeEdit3.Name = "TimeEdit3"
        Me.TimeEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TimeEdit3.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit3.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit3.Properties.UseCtrlIncrement = False
        Me.TimeEdit3.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit3.TabIndex = 3
        '
        'DateEdit3
        '
        Me.DateEdit3.EditValue = ""
        Me.DateEdit3.Location = New System.Drawing.Point(244, 10)
        Me.DateEdit3.Name = "DateEdit3"
        Me.DateEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit3.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit3.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit3.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit3.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(158, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 16)
        Me.Label14.TabIndex = 354
        Me.Label14.Text = "订单录入时间："
        '
        'B_Person
        '
        Me.B_Person.EditValue = ""
        Me.B_Person.Location = New System.Drawing.Point(64, 54)
        Me.B_Person.Name = "B_Person"
        Me.B_Person.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Person.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_Person.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Person.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Person.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Person.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Person.Properties.ReadOnly = True
        Me.B_Person.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_Person.Size = New System.Drawing.Size(88, 21)
        Me.B_Person.TabIndex = 8
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(4, 60)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 16)
        Me.Label21.TabIndex = 348
        Me.Label21.Text = "销 售 人："
        '
        'T_Tel
        '
        Me.T_Tel.EditValue = ""
        Me.T_Tel.Location = New System.Drawing.Point(204, 98)
        Me.T_Tel.Name = "T_Tel"
        Me.T_Tel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Tel.Properties.ReadOnly = True
        Me.T_Tel.Size = New System.Drawing.Size(80, 21)
        Me.T_Tel.TabIndex = 213
        '
        'T_Person
        '
        Me.T_Person.EditValue = ""
        Me.T_Person.Location = New System.Drawing.Point(64, 98)
        Me.T_Person.Name = "T_Person"
        Me.T_Person.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Person.Size = New System.Drawing.Size(88, 21)
        Me.T_Person.TabIndex = 111
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(4, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 337
        Me.Label5.Text = "联 系 人："
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(156, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 16)
        Me.Label13.TabIndex = 336
        Me.Label13.Text = "电  话："
        '
        'T_weight
        '
        Me.T_weight.EditValue = ""
        Me.T_weight.Location = New System.Drawing.Point(458, 76)
        Me.T_weight.Name = "T_weight"
        Me.T_weight.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_weight.Size = New System.Drawing.Size(71, 21)
        Me.T_weight.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(400, 82)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 16)
        Me.Label7.TabIndex = 332
        Me.Label7.Text = "重    量："
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(528, 82)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 16)
        Me.Label12.TabIndex = 331
        Me.Label12.Text = "kg"
        '
        'T_Value
        '
        Me.T_Value.EditValue = ""
        Me.T_Value.Location = New System.Drawing.Point(326, 76)
        Me.T_Value.Name = "T_Value"
        Me.T_Value.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Value.Size = New System.Drawing.Size(70, 21)
        Me.T_Value.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(284, 82)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 223
        Me.Label11.Text = "价 值："
        '
        'T_Amount
        '
        Me.T_Amount.EditValue = ""
        Me.T_Amount.Location = New System.Drawing.Point(458, 32)
        Me.T_Amount.Name = "T_Amount"
        Me.T_Amount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Amount.Size = New System.Drawing.Size(75, 21)
        Me.T_Amount.TabIndex = 208
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(400, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 16)
        Me.Label6.TabIndex = 217
        Me.Label6.Text = "数    量："
        '
        'TimeEdit2
        '
        Me.TimeEdit2.EditValue = New Date(CType(0, Long))
        Me.TimeEdit2.Location = New System.Drawing.Point(326, 54)
        Me.TimeEdit2.Name = "TimeEdit2"
        Me.TimeEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TimeEdit2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit2.Properties.UseCtrlIncrement = False
        Me.TimeEdit2.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit2.TabIndex = 10
        '
        'TimeEdit1
        '
        Me.TimeEdit1.EditValue = New Date(CType(0, Long))
        Me.TimeEdit1.Location = New System.Drawing.Point(326, 32)
        Me.TimeEdit1.Name = "TimeEdit1"
        Me.TimeEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TimeEdit1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.TimeEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit1.Properties.UseCtrlIncrement = False
        Me.TimeEdit1.Size = New System.Drawing.Size(70, 21)
        Me.TimeEdit1.TabIndex = 7
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = ""
        Me.DateEdit1.Location = New System.Drawing.Point(244, 32)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit1.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit1.TabIndex = 6
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = ""
        Me.DateEdit2.Location = New System.Drawing.Point(244, 54)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.DateEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateEdit2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.DateEdit2.Size = New System.Drawing.Size(84, 21)
        Me.DateEdit2.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(158, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 191
        Me.Label3.Text = "预订出库时间："
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(158, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 189
        Me.Label10.Text = "预订入库时间："
        '
        'T_OrderNo
        '
        Me.T_OrderNo.EditValue = ""
        Me.T_OrderNo.Location = New System.Drawing.Point(64, 32)
        Me.T_OrderNo.Name = "T_OrderNo"
        Me.T_OrderNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OrderNo.Size = New System.Drawing.Size(88, 21)
        Me.T_OrderNo.TabIndex = 5
        '
        'T_billno
        '
        Me.T_billno.EditValue = ""
        Me.T_billno.Location = New System.Drawing.Point(64, 10)
        Me.T_billno.Name = "T_billno"
        Me.T_billno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_billno.Properties.ReadOnly = True
        Me.T_billno.Size = New System.Drawing.Size(88, 21)
        Me.T_billno.TabIndex = 1
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(4, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(72, 16)
        Me.Label38.TabIndex = 181
        Me.Label38.Text = "委 托 号："
        '
        '时间控件
        '
        Me.时间控件.Location = New System.Drawing.Point(4, 38)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(72, 16)
        Me.时间控件.TabIndex = 180
        Me.时间控件.Text = "订 单 号："
        '
        'B_Customer
        '
        Me.B_Customer.EditValue = ""
        Me.B_Customer.Location = New System.Drawing.Point(64, 76)
        Me.B_Customer.Name = "B_Customer"
        Me.B_Customer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Customer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_Customer.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Customer.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Customer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Customer.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Customer.Properties.ReadOnly = True
        Me.B_Customer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_Customer.Size = New System.Drawing.Size(220, 21)
        Me.B_Customer.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(4, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "货主名称："
        '
        't_FeeWay
        '
        Me.t_FeeWay.EditValue = ""
        Me.t_FeeWay.Location = New System.Drawing.Point(458, 10)
        Me.t_FeeWay.Name = "t_FeeWay"
        Me.t_FeeWay.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_FeeWay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_FeeWay.Properties.Items.AddRange(New Object() {"", "按重量", "按体积", "按天数", "按库位"})
        Me.t_FeeWay.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_FeeWay.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_FeeWay.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_FeeWay.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_FeeWay.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.t_FeeWay.Size = New System.Drawing.Size(71, 21)
        Me.t_FeeWay.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(400, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 98
        Me.Label4.Text = "计费方式："
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(529, 62)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 16)
        Me.Label15.TabIndex = 330
        Me.Label15.Text = "m3"
        '
        'T_vol
        '
        Me.T_vol.EditValue = ""
        Me.T_vol.Location = New System.Drawing.Point(458, 54)
        Me.T_vol.Name = "T_vol"
        Me.T_vol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_vol.Size = New System.Drawing.Size(71, 21)
        Me.T_vol.TabIndex = 11
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(400, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 16)
        Me.Label16.TabIndex = 221
        Me.Label16.Text = "体    积："
        '
        'm_memo
        '
        Me.m_memo.EditValue = ""
        Me.m_memo.Location = New System.Drawing.Point(326, 98)
        Me.m_memo.Name = "m_memo"
        Me.m_memo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.m_memo.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.m_memo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.m_memo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.m_memo.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.m_memo.Size = New System.Drawing.Size(203, 44)
        Me.m_memo.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(284, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 186
        Me.Label2.Text = "备 注："
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.Location = New System.Drawing.Point(4, 179)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Stardust"
        Me.XtraTabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.LookAndFeel.UseWindowsXPTheme = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.Goods
        Me.XtraTabControl1.Size = New System.Drawing.Size(564, 284)
        Me.XtraTabControl1.TabIndex = 19
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.Goods, Me.Fee, Me.XtraTabPage1})
        '
        'Goods
        '
        Me.Goods.Appearance.PageClient.BackColor = System.Drawing.Color.Black
        Me.Goods.Appearance.PageClient.Options.UseBackColor = True
        Me.Goods.Controls.Add(Me.B_GoodsReShow)
        Me.Goods.Controls.Add(Me.B_delete)
        Me.Goods.Controls.Add(Me.B_amend)
        Me.Goods.Controls.Add(Me.B_Add)
        Me.Goods.Controls.Add(Me.DataGrid1)
        Me.Goods.Name = "Goods"
        Me.Goods.Size = New System.Drawing.Size(560, 258)
        Me.Goods.Text = "货物信息"
        '
        'B_GoodsReShow
        '
        Me.B_GoodsReShow.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_GoodsReShow.Appearance.Options.UseForeColor = True
        Me.B_GoodsReShow.Location = New System.Drawing.Point(510, 128)
        Me.B_GoodsReShow.LookAndFeel.SkinName = "Money Twins"
        Me.B_GoodsReShow.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_GoodsReShow.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_GoodsReShow.LookAndFeel.UseWindowsXPTheme = False
        Me.B_GoodsReShow.Name = "B_GoodsReShow"
        Me.B_GoodsReShow.Size = New System.Drawing.Size(48, 23)
        Me.B_GoodsReShow.TabIndex = 48
        Me.B_GoodsReShow.Text = "刷新"
        '
        'B_delete
        '
        Me.B_delete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_delete.Appearance.Options.UseForeColor = True
        Me.B_delete.Location = New System.Drawing.Point(510, 100)
        Me.B_delete.LookAndFeel.SkinName = "Money Twins"
        Me.B_delete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_delete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_delete.LookAndFeel.UseWindowsXPTheme = False
        Me.B_delete.Name = "B_delete"
        Me.B_delete.Size = New System.Drawing.Size(48, 23)
        Me.B_delete.TabIndex = 46
        Me.B_delete.Text = "删除"
        '
        'B_amend
        '
        Me.B_amend.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_amend.Appearance.Options.UseForeColor = True
        Me.B_amend.Location = New System.Drawing.Point(510, 72)
        Me.B_amend.LookAndFeel.SkinName = "Money Twins"
        Me.B_amend.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_amend.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_amend.LookAndFeel.UseWindowsXPTheme = False
        Me.B_amend.Name = "B_amend"
        Me.B_amend.Size = New System.Drawing.Size(48, 23)
        Me.B_amend.TabIndex = 45
        Me.B_amend.Text = "修改"
        '
        'B_Add
        '
        Me.B_Add.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Add.Appearance.Options.UseForeColor = True
        Me.B_Add.Location = New System.Drawing.Point(510, 44)
        Me.B_Add.LookAndFeel.SkinName = "Money Twins"
        Me.B_Add.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Add.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Add.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(48, 23)
        Me.B_Add.TabIndex = 44
        Me.B_Add.Text = "新增"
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
        Me.DataGrid1.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(508, 254)
        Me.DataGrid1.TabIndex = 3
        '
        'Fee
        '
        Me.Fee.Controls.Add(Me.B_FeeReShow)
        Me.Fee.Controls.Add(Me.B_FeeDelete)
        Me.Fee.Controls.Add(Me.B_FeeAmend)
        Me.Fee.Controls.Add(Me.B_FeeAdd)
        Me.Fee.Controls.Add(Me.DataGrid2)
        Me.Fee.Name = "Fee"
        Me.Fee.Size = New System.Drawing.Size(560, 258)
        Me.Fee.Text = "费用信息"
        '
        'B_FeeReShow
        '
        Me.B_FeeReShow.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_FeeReShow.Appearance.Options.UseForeColor = True
        Me.B_FeeReShow.Location = New System.Drawing.Point(510, 128)
        Me.B_FeeReShow.LookAndFeel.SkinName = "Money Twins"
        Me.B_FeeReShow.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_FeeReShow.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_FeeReShow.LookAndFeel.UseWindowsXPTheme = False
        Me.B_FeeReShow.Name = "B_FeeReShow"
        Me.B_FeeReShow.Size = New System.Drawing.Size(48, 23)
        Me.B_FeeReShow.TabIndex = 54
        Me.B_FeeReShow.Text = "刷新"
        '
        'B_FeeDelete
        '
        Me.B_FeeDelete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_FeeDelete.Appearance.Options.UseForeColor = True
        Me.B_FeeDelete.Location = New System.Drawing.Point(510, 100)
        Me.B_FeeDelete.LookAndFeel.SkinName = "Money Twins"
        Me.B_FeeDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_FeeDelete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_FeeDelete.LookAndFeel.UseWindowsXPTheme = False
        Me.B_FeeDelete.Name = "B_FeeDelete"
        Me.B_FeeDelete.Size = New System.Drawing.Size(48, 23)
        Me.B_FeeDelete.TabIndex = 52
        Me.B_FeeDelete.Text = "删除"
        '
        'B_FeeAmend
        '
        Me.B_FeeAmend.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_FeeAmend.Appearance.Options.UseForeColor = True
        Me.B_FeeAmend.Location = New System.Drawing.Point(510, 72)
        Me.B_FeeAmend.LookAndFeel.SkinName = "Money Twins"
        Me.B_FeeAmend.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_FeeAmend.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_FeeAmend.LookAndFeel.UseWindowsXPTheme = False
        Me.B_FeeAmend.Name = "B_FeeAmend"
        Me.B_FeeAmend.Size = New System.Drawing.Size(48, 23)
        Me.B_FeeAmend.TabIndex = 51
        Me.B_FeeAmend.Text = "修改"
        '
        'B_FeeAdd
        '
        Me.B_FeeAdd.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_FeeAdd.Appearance.Options.UseForeColor = True
        Me.B_FeeAdd.Location = New System.Drawing.Point(510, 44)
        Me.B_FeeAdd.LookAndFeel.SkinName = "Money Twins"
        Me.B_FeeAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_FeeAdd.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_FeeAdd.LookAndFeel.UseWindowsXPTheme = False
        Me.B_FeeAdd.Name = "B_FeeAdd"
        Me.B_FeeAdd.Size = New System.Drawing.Size(48, 23)
        Me.B_FeeAdd.TabIndex = 50
        Me.B_FeeAdd.Text = "新增"
        '
        'DataGrid2
        '
        Me.DataGrid2.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGrid2.BackColor = System.Drawing.Color.White
        Me.DataGrid2.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGrid2.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid2.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid2.CaptionVisible = False
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid2.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid2.ReadOnly = True
        Me.DataGrid2.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid2.Size = New System.Drawing.Size(508, 254)
        Me.DataGrid2.TabIndex = 2
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.DataGrid3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(560, 258)
        Me.XtraTabPage1.Text = "异常信息"
        '
        'DataGrid3
        '
        Me.DataGrid3.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGrid3.BackColor = System.Drawing.Color.White
        Me.DataGrid3.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGrid3.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid3.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid3.CaptionVisible = False
        Me.DataGrid3.DataMember = ""
        Me.DataGrid3.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid3.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid3.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid3.Name = "DataGrid3"
        Me.DataGrid3.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid3.ReadOnly = True
        Me.DataGrid3.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid3.Size = New System.Drawing.Size(560, 254)
        Me.DataGrid3.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.t_id)
        Me.GroupBox3.Controls.Add(Me.b_exit)
        Me.GroupBox3.Controls.Add(Me.b_clear)
        Me.GroupBox3.Controls.Add(Me.B_save)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 138)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(564, 36)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        '
        't_id
        '
        Me.t_id.Location = New System.Drawing.Point(136, 24)
        Me.t_id.Name = "t_id"
        Me.t_id.Size = New System.Drawing.Size(16, 8)
        Me.t_id.TabIndex = 12
        Me.t_id.Visible = False
        '
        'b_exit
        '
        Me.b_exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_exit.Appearance.Options.UseForeColor = True
        Me.b_exit.Location = New System.Drawing.Point(352, 8)
        Me.b_exit.LookAndFeel.SkinName = "Money Twins"
        Me.b_exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_exit.LookAndFeel.UseWindowsXPTheme = False
        Me.b_exit.Name = "b_exit"
        Me.b_exit.Size = New System.Drawing.Size(64, 23)
        Me.b_exit.TabIndex = 19
        Me.b_exit.Text = "退出"
        '
        'b_clear
        '
        Me.b_clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_clear.Appearance.Options.UseForeColor = True
        Me.b_clear.Location = New System.Drawing.Point(264, 8)
        Me.b_clear.LookAndFeel.SkinName = "Money Twins"
        Me.b_clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_clear.LookAndFeel.UseWindowsXPTheme = False
        Me.b_clear.Name = "b_clear"
        Me.b_clear.Size = New System.Drawing.Size(64, 23)
        Me.b_clear.TabIndex = 18
        Me.b_clear.Text = "清除"
        '
        'B_save
        '
        Me.B_save.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_save.Appearance.Options.UseForeColor = True
        Me.B_save.Location = New System.Drawing.Point(176, 8)
        Me.B_save.LookAndFeel.SkinName = "Money Twins"
        Me.B_save.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_save.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_save.LookAndFeel.UseWindowsXPTheme = False
        Me.B_save.Name = "B_save"
        Me.B_save.Size = New System.Drawing.Size(64, 23)
        Me.B_save.TabIndex = 17
        Me.B_save.Text = "保存"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(542, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 16)
        Me.Label17.TabIndex = 334
        Me.Label17.Text = "件"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(380, 82)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 16)
        Me.Label18.TabIndex = 335
        Me.Label18.Text = "元"
        '
        'FormAccountInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(568, 463)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "FormAccountInfo"
        Me.Text = "订单信息"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_Units.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Address.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Person.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Tel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Person.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_weight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_FeeWay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_vol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_memo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.Goods.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Fee.ResumeLayout(False)
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
