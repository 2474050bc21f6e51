<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRateDay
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents T_RateDayNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents B_Add As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents t_id As System.Windows.Forms.Label

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.t_id = New System.Windows.Forms.Label
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Add = New DevExpress.XtraEditors.SimpleButton
        Me.B_Amend = New DevExpress.XtraEditors.SimpleButton
        Me.T_RateDayNo = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_RateDayNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.t_id)
        Me.GroupBox1.Controls.Add(Me.B_Exit)
        Me.GroupBox1.Controls.Add(Me.B_Add)
        Me.GroupBox1.Controls.Add(Me.B_Amend)
        Me.GroupBox1.Controls.Add(Me.T_RateDayNo)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Location = New System.Drawing.Point(5, -4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(427, 43)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        't_id
        '
        Me.t_id.Location = New System.Drawing.Point(192, 24)
        Me.t_id.Name = "t_id"
        Me.t_id.Size = New System.Drawing.Size(8, 8)
        Me.t_id.TabIndex = 189
        Me.t_id.Visible = False
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(351, 12)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(64, 23)
        Me.B_Exit.TabIndex = 188
        Me.B_Exit.Text = "退出"
        '
        'B_Add
        '
        Me.B_Add.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Add.Appearance.Options.UseForeColor = True
        Me.B_Add.Location = New System.Drawing.Point(208, 12)
        Me.B_Add.LookAndFeel.SkinName = "Money Twins"
        Me.B_Add.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Add.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Add.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(64, 23)
        Me.B_Add.TabIndex = 187
        Me.B_Add.Text = "新增"
        '
        'B_Amend
        '
        Me.B_Amend.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Amend.Appearance.Options.UseForeColor = True
        Me.B_Amend.Location = New System.Drawing.Point(280, 12)
        Me.B_Amend.LookAndFeel.SkinName = "Money Twins"
        Me.B_Amend.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Amend.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Amend.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Amend.Name = "B_Amend"
        Me.B_Amend.Size = New System.Drawing.Size(64, 23)
        Me.B_Amend.TabIndex = 186
        Me.B_Amend.Text = "修改"
        '
        'T_RateDayNo
        '
        Me.T_RateDayNo.EditValue = ""
        Me.T_RateDayNo.Location = New System.Drawing.Point(96, 13)
        Me.T_RateDayNo.Name = "T_RateDayNo"
        Me.T_RateDayNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_RateDayNo.Properties.ReadOnly = True
        Me.T_RateDayNo.Size = New System.Drawing.Size(88, 21)
        Me.T_RateDayNo.TabIndex = 185
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 17)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(95, 16)
        Me.Label38.TabIndex = 184
        Me.Label38.Text = "计天费率编号："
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
        Me.DataGrid1.Location = New System.Drawing.Point(5, 40)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(427, 263)
        Me.DataGrid1.TabIndex = 4
        '
        'FormRateDay
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(436, 309)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormRateDay"
        Me.Text = "按天计费费率设置"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_RateDayNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents B_Amend As DevExpress.XtraEditors.SimpleButton

End Class
