Partial Class FormCheckPlan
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents T_CheckNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents t_CheckDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents T_Count As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents B_Load As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents t_id As System.Windows.Forms.Label
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents t_CheckWay As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents t_CheckPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents B_Customer As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_ReShow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_GoodsName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents m_memo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents B_amend As DevExpress.XtraEditors.SimpleButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.m_memo = New DevExpress.XtraEditors.MemoEdit
        Me.T_GoodsName = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.B_Customer = New DevExpress.XtraEditors.ButtonEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.t_CheckPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.t_CheckWay = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.T_CheckNo = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.t_CheckDate = New DevExpress.XtraEditors.DateEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.B_amend = New DevExpress.XtraEditors.SimpleButton
        Me.B_ReShow = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.T_Count = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.B_Load = New DevExpress.XtraEditors.SimpleButton
        Me.t_id = New System.Windows.Forms.Label
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Save = New DevExpress.XtraEditors.SimpleButton
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.m_memo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_CheckPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_CheckWay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_CheckNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_CheckDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.m_memo)
        Me.GroupBox1.Controls.Add(Me.T_GoodsName)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.B_Customer)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.t_CheckPerson)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.t_CheckWay)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.T_CheckNo)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.t_CheckDate)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(569, 82)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "盘点计划基本信息"
        '
        'm_memo
        '
        Me.m_memo.EditValue = ""
        Me.m_memo.Location = New System.Drawing.Point(333, 34)
        Me.m_memo.Name = "m_memo"
        Me.m_memo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.m_memo.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.m_memo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.m_memo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.m_memo.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.m_memo.Size = New System.Drawing.Size(230, 43)
        Me.m_memo.TabIndex = 305
        '
        'T_GoodsName
        '
        Me.T_GoodsName.EditValue = ""
        Me.T_GoodsName.Location = New System.Drawing.Point(66, 56)
        Me.T_GoodsName.Name = "T_GoodsName"
        Me.T_GoodsName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsName.Size = New System.Drawing.Size(206, 21)
        Me.T_GoodsName.TabIndex = 304
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(5, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 303
        Me.Label4.Text = "货物名称："
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Location = New System.Drawing.Point(272, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 16)
        Me.Label3.TabIndex = 302
        Me.Label3.Text = "备    注："
        '
        'B_Customer
        '
        Me.B_Customer.EditValue = ""
        Me.B_Customer.Location = New System.Drawing.Point(66, 34)
        Me.B_Customer.Name = "B_Customer"
        Me.B_Customer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Customer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_Customer.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Customer.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Customer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Customer.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Customer.Properties.ReadOnly = True
        Me.B_Customer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_Customer.Size = New System.Drawing.Size(206, 21)
        Me.B_Customer.TabIndex = 299
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(4, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 16)
        Me.Label8.TabIndex = 300
        Me.Label8.Text = "货主名称："
        '
        't_CheckPerson
        '
        Me.t_CheckPerson.EditValue = ""
        Me.t_CheckPerson.Location = New System.Drawing.Point(192, 12)
        Me.t_CheckPerson.Name = "t_CheckPerson"
        Me.t_CheckPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_CheckPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.t_CheckPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_CheckPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_CheckPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_CheckPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_CheckPerson.Properties.ReadOnly = True
        Me.t_CheckPerson.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.t_CheckPerson.Size = New System.Drawing.Size(80, 21)
        Me.t_CheckPerson.TabIndex = 297
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label15.Location = New System.Drawing.Point(144, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 16)
        Me.Label15.TabIndex = 298
        Me.Label15.Text = "盘点人："
        '
        't_CheckWay
        '
        Me.t_CheckWay.EditValue = "按客户"
        Me.t_CheckWay.Location = New System.Drawing.Point(478, 12)
        Me.t_CheckWay.Name = "t_CheckWay"
        Me.t_CheckWay.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_CheckWay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_CheckWay.Properties.Items.AddRange(New Object() {"按货品", "按客户"})
        Me.t_CheckWay.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_CheckWay.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_CheckWay.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_CheckWay.Properties.LookAndFeel.UseWindowsXPTheme = False
        CType(Me.t_CheckWay.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.t_CheckWay.Size = New System.Drawing.Size(85, 21)
        Me.t_CheckWay.TabIndex = 296
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(419, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 16)
        Me.Label1.TabIndex = 295
        Me.Label1.Text = "盘点方式："
        '
        'T_CheckNo
        '
        Me.T_CheckNo.EditValue = ""
        Me.T_CheckNo.Location = New System.Drawing.Point(66, 12)
        Me.T_CheckNo.Name = "T_CheckNo"
        Me.T_CheckNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_CheckNo.Size = New System.Drawing.Size(78, 21)
        Me.T_CheckNo.TabIndex = 1
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label38.Location = New System.Drawing.Point(4, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(66, 16)
        Me.Label38.TabIndex = 293
        Me.Label38.Text = "盘 点 号："
        '
        't_CheckDate
        '
        Me.t_CheckDate.EditValue = ""
        Me.t_CheckDate.Location = New System.Drawing.Point(333, 12)
        Me.t_CheckDate.Name = "t_CheckDate"
        Me.t_CheckDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_CheckDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_CheckDate.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_CheckDate.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_CheckDate.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_CheckDate.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_CheckDate.Size = New System.Drawing.Size(86, 21)
        Me.t_CheckDate.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(272, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 214
        Me.Label2.Text = "盘点时间："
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
        Me.DataGrid1.Location = New System.Drawing.Point(0, 118)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(569, 335)
        Me.DataGrid1.TabIndex = 23
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.B_amend)
        Me.GroupBox3.Controls.Add(Me.B_ReShow)
        Me.GroupBox3.Controls.Add(Me.SimpleButton1)
        Me.GroupBox3.Controls.Add(Me.T_Count)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.B_Load)
        Me.GroupBox3.Controls.Add(Me.t_id)
        Me.GroupBox3.Controls.Add(Me.B_Exit)
        Me.GroupBox3.Controls.Add(Me.B_Save)
        Me.GroupBox3.Controls.Add(Me.B_Clear)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 76)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(569, 40)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        '
        'B_amend
        '
        Me.B_amend.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_amend.Appearance.Options.UseForeColor = True
        Me.B_amend.Location = New System.Drawing.Point(145, 10)
        Me.B_amend.LookAndFeel.SkinName = "Money Twins"
        Me.B_amend.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_amend.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_amend.LookAndFeel.UseWindowsXPTheme = False
        Me.B_amend.Name = "B_amend"
        Me.B_amend.Size = New System.Drawing.Size(60, 25)
        Me.B_amend.TabIndex = 364
        Me.B_amend.Text = "修改"
        '
        'B_ReShow
        '
        Me.B_ReShow.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_ReShow.Appearance.Options.UseForeColor = True
        Me.B_ReShow.Location = New System.Drawing.Point(448, 10)
        Me.B_ReShow.LookAndFeel.SkinName = "Money Twins"
        Me.B_ReShow.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_ReShow.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_ReShow.LookAndFeel.UseWindowsXPTheme = False
        Me.B_ReShow.Name = "B_ReShow"
        Me.B_ReShow.Size = New System.Drawing.Size(60, 25)
        Me.B_ReShow.TabIndex = 363
        Me.B_ReShow.Text = "刷新"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(358, 10)
        Me.SimpleButton1.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(91, 25)
        Me.SimpleButton1.TabIndex = 362
        Me.SimpleButton1.Text = "确认盘点完成"
        '
        'T_Count
        '
        Me.T_Count.Location = New System.Drawing.Point(49, 16)
        Me.T_Count.Name = "T_Count"
        Me.T_Count.Size = New System.Drawing.Size(33, 16)
        Me.T_Count.TabIndex = 361
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(4, 18)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 16)
        Me.Label26.TabIndex = 360
        Me.Label26.Text = "总票数："
        '
        'B_Load
        '
        Me.B_Load.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Load.Appearance.Options.UseForeColor = True
        Me.B_Load.Location = New System.Drawing.Point(264, 10)
        Me.B_Load.LookAndFeel.SkinName = "Money Twins"
        Me.B_Load.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Load.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Load.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Load.Name = "B_Load"
        Me.B_Load.Size = New System.Drawing.Size(95, 25)
        Me.B_Load.TabIndex = 6
        Me.B_Load.Text = "打印盘点计划"
        '
        't_id
        '
        Me.t_id.Location = New System.Drawing.Point(72, 24)
        Me.t_id.Name = "t_id"
        Me.t_id.Size = New System.Drawing.Size(8, 8)
        Me.t_id.TabIndex = 26
        Me.t_id.Visible = False
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(504, 10)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 8
        Me.B_Exit.Text = "退出"
        '
        'B_Save
        '
        Me.B_Save.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Save.Appearance.Options.UseForeColor = True
        Me.B_Save.Location = New System.Drawing.Point(85, 10)
        Me.B_Save.LookAndFeel.SkinName = "Money Twins"
        Me.B_Save.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Save.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Save.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(60, 25)
        Me.B_Save.TabIndex = 5
        Me.B_Save.Text = "保存"
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(205, 10)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(60, 25)
        Me.B_Clear.TabIndex = 7
        Me.B_Clear.Text = "清除"
        '
        'FormCheckPlan
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(571, 457)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.DataGrid1)
        Me.Name = "FormCheckPlan"
        Me.Text = "盘点计划"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.m_memo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Customer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_CheckPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_CheckWay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_CheckNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_CheckDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
