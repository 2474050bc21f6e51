Partial Class FormInStat

#Region "域(Fields)"
    Friend WithEvents t_overDate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Balance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents t_overDate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents T_Credit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents B_FeeType As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents T_Debit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents T_Total As System.Windows.Forms.Label
#End Region
    Friend WithEvents B_clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents t_inptdate2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents t_inptdate1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents B_Enter As DevExpress.XtraEditors.SimpleButton


#Region "Windows 窗体设计器生成的代码 "

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意:以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.B_FeeType = New DevExpress.XtraEditors.ButtonEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.B_clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Enter = New DevExpress.XtraEditors.SimpleButton
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.Label22 = New System.Windows.Forms.Label
        Me.t_overDate2 = New DevExpress.XtraEditors.DateEdit
        Me.t_overDate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.t_inptdate2 = New DevExpress.XtraEditors.DateEdit
        Me.t_inptdate1 = New DevExpress.XtraEditors.DateEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.T_Balance = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.T_Debit = New DevExpress.XtraEditors.TextEdit
        Me.T_Credit = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.T_Total = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.B_FeeType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_overDate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_overDate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_inptdate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_inptdate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.T_Balance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Debit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Credit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.B_FeeType)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.B_clear)
        Me.GroupBox1.Controls.Add(Me.B_Enter)
        Me.GroupBox1.Controls.Add(Me.B_Exit)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.t_overDate2)
        Me.GroupBox1.Controls.Add(Me.t_overDate1)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.t_inptdate2)
        Me.GroupBox1.Controls.Add(Me.t_inptdate1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(524, 62)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "查询条件"
        '
        'B_FeeType
        '
        Me.B_FeeType.EditValue = ""
        Me.B_FeeType.Location = New System.Drawing.Point(321, 10)
        Me.B_FeeType.Name = "B_FeeType"
        Me.B_FeeType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_FeeType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_FeeType.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_FeeType.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_FeeType.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_FeeType.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_FeeType.Properties.ReadOnly = True
        Me.B_FeeType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.B_FeeType.Size = New System.Drawing.Size(185, 21)
        Me.B_FeeType.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(260, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 212
        Me.Label8.Text = "费用对象："
        '
        'B_clear
        '
        Me.B_clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_clear.Appearance.Options.UseForeColor = True
        Me.B_clear.Location = New System.Drawing.Point(384, 33)
        Me.B_clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_clear.Name = "B_clear"
        Me.B_clear.Size = New System.Drawing.Size(60, 25)
        Me.B_clear.TabIndex = 12
        Me.B_clear.Text = "清空"
        '
        'B_Enter
        '
        Me.B_Enter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Enter.Appearance.Options.UseForeColor = True
        Me.B_Enter.Location = New System.Drawing.Point(320, 33)
        Me.B_Enter.LookAndFeel.SkinName = "Money Twins"
        Me.B_Enter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Enter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Enter.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Enter.Name = "B_Enter"
        Me.B_Enter.Size = New System.Drawing.Size(60, 25)
        Me.B_Enter.TabIndex = 11
        Me.B_Enter.Text = "查询"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(448, 33)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 13
        Me.B_Exit.Text = "退出"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(154, 38)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 15)
        Me.Label22.TabIndex = 177
        Me.Label22.Text = "到"
        '
        't_overDate2
        '
        Me.t_overDate2.EditValue = ""
        Me.t_overDate2.Location = New System.Drawing.Point(170, 32)
        Me.t_overDate2.Name = "t_overDate2"
        Me.t_overDate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_overDate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_overDate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_overDate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_overDate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_overDate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_overDate2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.t_overDate2.Size = New System.Drawing.Size(86, 21)
        Me.t_overDate2.TabIndex = 8
        '
        't_overDate1
        '
        Me.t_overDate1.EditValue = ""
        Me.t_overDate1.Location = New System.Drawing.Point(68, 32)
        Me.t_overDate1.Name = "t_overDate1"
        Me.t_overDate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_overDate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_overDate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_overDate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_overDate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_overDate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_overDate1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.t_overDate1.Size = New System.Drawing.Size(86, 21)
        Me.t_overDate1.TabIndex = 7
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(4, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 16)
        Me.Label15.TabIndex = 165
        Me.Label15.Text = "销帐日期："
        '
        't_inptdate2
        '
        Me.t_inptdate2.EditValue = ""
        Me.t_inptdate2.Location = New System.Drawing.Point(170, 10)
        Me.t_inptdate2.Name = "t_inptdate2"
        Me.t_inptdate2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_inptdate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_inptdate2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_inptdate2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_inptdate2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_inptdate2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_inptdate2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.t_inptdate2.Size = New System.Drawing.Size(86, 21)
        Me.t_inptdate2.TabIndex = 2
        '
        't_inptdate1
        '
        Me.t_inptdate1.EditValue = ""
        Me.t_inptdate1.Location = New System.Drawing.Point(68, 10)
        Me.t_inptdate1.Name = "t_inptdate1"
        Me.t_inptdate1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_inptdate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_inptdate1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_inptdate1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_inptdate1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_inptdate1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_inptdate1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.t_inptdate1.Size = New System.Drawing.Size(86, 21)
        Me.t_inptdate1.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(154, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.TabIndex = 156
        Me.Label7.Text = "到"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(4, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 155
        Me.Label6.Text = "制单日期："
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
        Me.DataGrid1.Location = New System.Drawing.Point(4, 64)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(524, 296)
        Me.DataGrid1.TabIndex = 34
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.T_Balance)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.T_Debit)
        Me.GroupBox5.Controls.Add(Me.T_Credit)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Location = New System.Drawing.Point(4, 356)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(524, 36)
        Me.GroupBox5.TabIndex = 35
        Me.GroupBox5.TabStop = False
        '
        'T_Balance
        '
        Me.T_Balance.EditValue = "0"
        Me.T_Balance.Location = New System.Drawing.Point(424, 10)
        Me.T_Balance.Name = "T_Balance"
        Me.T_Balance.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Balance.Size = New System.Drawing.Size(72, 21)
        Me.T_Balance.TabIndex = 253
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(360, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 252
        Me.Label4.Text = "收付差额："
        '
        'T_Debit
        '
        Me.T_Debit.EditValue = "0"
        Me.T_Debit.Location = New System.Drawing.Point(256, 10)
        Me.T_Debit.Name = "T_Debit"
        Me.T_Debit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Debit.Size = New System.Drawing.Size(72, 21)
        Me.T_Debit.TabIndex = 251
        '
        'T_Credit
        '
        Me.T_Credit.EditValue = "0"
        Me.T_Credit.Location = New System.Drawing.Point(96, 10)
        Me.T_Credit.Name = "T_Credit"
        Me.T_Credit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Credit.Size = New System.Drawing.Size(72, 21)
        Me.T_Credit.TabIndex = 250
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(192, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 246
        Me.Label2.Text = "应付总额："
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(32, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 244
        Me.Label3.Text = "应收总额："
        '
        'T_Total
        '
        Me.T_Total.BackColor = System.Drawing.Color.Transparent
        Me.T_Total.Location = New System.Drawing.Point(56, 69)
        Me.T_Total.Name = "T_Total"
        Me.T_Total.Size = New System.Drawing.Size(34, 12)
        Me.T_Total.TabIndex = 36
        Me.T_Total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormInStat
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(532, 393)
        Me.Controls.Add(Me.T_Total)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormInStat"
        Me.Text = "费用统计"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.B_FeeType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_overDate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_overDate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_inptdate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_inptdate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.T_Balance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Debit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Credit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
