<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCheckManage
    Inherits StorageCommonA.FormCss

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents T_CheckNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents t_CheckDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents t_CheckPerson As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents t_CheckDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents t_CheckWay As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents T_Count As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Amend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton

    'Windows Form 设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows Form 设计器所必需的
    '可以使用 Windows Form 设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.t_CheckWay = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.T_CheckNo = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.t_CheckDate2 = New DevExpress.XtraEditors.DateEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.t_CheckPerson = New DevExpress.XtraEditors.ButtonEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.t_CheckDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.T_Count = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Amend = New DevExpress.XtraEditors.SimpleButton
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.GroupBox1.SuspendLayout()
        CType(Me.t_CheckWay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_CheckNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_CheckDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_CheckPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_CheckDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.t_CheckWay)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.T_CheckNo)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.t_CheckDate2)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.t_CheckPerson)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.t_CheckDate1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(0, -2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(626, 35)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        '
        't_CheckWay
        '
        Me.t_CheckWay.EditValue = ""
        Me.t_CheckWay.Location = New System.Drawing.Point(300, 10)
        Me.t_CheckWay.Name = "t_CheckWay"
        Me.t_CheckWay.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_CheckWay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_CheckWay.Properties.Items.AddRange(New Object() {"", "按货品", "按客户"})
        Me.t_CheckWay.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_CheckWay.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_CheckWay.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_CheckWay.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_CheckWay.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.t_CheckWay.Size = New System.Drawing.Size(84, 21)
        Me.t_CheckWay.TabIndex = 298
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(240, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 16)
        Me.Label1.TabIndex = 297
        Me.Label1.Text = "盘点方式："
        '
        'T_CheckNo
        '
        Me.T_CheckNo.EditValue = ""
        Me.T_CheckNo.Location = New System.Drawing.Point(51, 10)
        Me.T_CheckNo.Name = "T_CheckNo"
        Me.T_CheckNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_CheckNo.Size = New System.Drawing.Size(64, 21)
        Me.T_CheckNo.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Location = New System.Drawing.Point(529, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(7, 16)
        Me.Label5.TabIndex = 295
        Me.Label5.Text = "--"
        '
        't_CheckDate2
        '
        Me.t_CheckDate2.EditValue = ""
        Me.t_CheckDate2.Location = New System.Drawing.Point(538, 10)
        Me.t_CheckDate2.Name = "t_CheckDate2"
        Me.t_CheckDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_CheckDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_CheckDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_CheckDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_CheckDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_CheckDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_CheckDate2.Size = New System.Drawing.Size(84, 21)
        Me.t_CheckDate2.TabIndex = 5
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label38.Location = New System.Drawing.Point(4, 14)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(60, 16)
        Me.Label38.TabIndex = 293
        Me.Label38.Text = "盘点号："
        '
        't_CheckPerson
        '
        Me.t_CheckPerson.EditValue = ""
        Me.t_CheckPerson.Location = New System.Drawing.Point(166, 10)
        Me.t_CheckPerson.Name = "t_CheckPerson"
        Me.t_CheckPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_CheckPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.t_CheckPerson.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_CheckPerson.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_CheckPerson.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_CheckPerson.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_CheckPerson.Size = New System.Drawing.Size(72, 21)
        Me.t_CheckPerson.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label15.Location = New System.Drawing.Point(118, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 16)
        Me.Label15.TabIndex = 290
        Me.Label15.Text = "盘点人："
        '
        't_CheckDate1
        '
        Me.t_CheckDate1.EditValue = ""
        Me.t_CheckDate1.Location = New System.Drawing.Point(445, 10)
        Me.t_CheckDate1.Name = "t_CheckDate1"
        Me.t_CheckDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_CheckDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_CheckDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_CheckDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_CheckDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_CheckDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_CheckDate1.Size = New System.Drawing.Size(84, 21)
        Me.t_CheckDate1.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(384, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 214
        Me.Label2.Text = "盘点时间："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SimpleButton1)
        Me.GroupBox2.Controls.Add(Me.T_Count)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.B_Search)
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Clear)
        Me.GroupBox2.Controls.Add(Me.B_Amend)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 28)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(627, 38)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(216, 8)
        Me.SimpleButton1.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(88, 25)
        Me.SimpleButton1.TabIndex = 360
        Me.SimpleButton1.Text = "新增盘点计划"
        '
        'T_Count
        '
        Me.T_Count.Location = New System.Drawing.Point(49, 15)
        Me.T_Count.Name = "T_Count"
        Me.T_Count.Size = New System.Drawing.Size(40, 16)
        Me.T_Count.TabIndex = 359
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(4, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 16)
        Me.Label26.TabIndex = 358
        Me.Label26.Text = "总票数："
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(156, 8)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(60, 25)
        Me.B_Search.TabIndex = 6
        Me.B_Search.Text = "查询"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(432, 8)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 9
        Me.B_Exit.Text = "退出"
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(368, 8)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(60, 25)
        Me.B_Clear.TabIndex = 8
        Me.B_Clear.Text = "清除"
        '
        'B_Amend
        '
        Me.B_Amend.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Amend.Appearance.Options.UseForeColor = True
        Me.B_Amend.Location = New System.Drawing.Point(304, 8)
        Me.B_Amend.LookAndFeel.SkinName = "Money Twins"
        Me.B_Amend.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Amend.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Amend.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Amend.Name = "B_Amend"
        Me.B_Amend.Size = New System.Drawing.Size(64, 25)
        Me.B_Amend.TabIndex = 7
        Me.B_Amend.Text = "修改"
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
        Me.DataGrid1.Location = New System.Drawing.Point(0, 67)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(627, 320)
        Me.DataGrid1.TabIndex = 28
        '
        'FormCheckManage
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(632, 389)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormCheckManage"
        Me.Text = "盘点管理"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.t_CheckWay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_CheckNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_CheckDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_CheckPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_CheckDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
