<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOutCheckDetail
    Inherits StorageCommonA.FormCss

    'Form reemplaza a la clase base Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents t_CheckNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents b_exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b_save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents C_Check As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents m_memo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents B_Person As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T_weight1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_vol1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Amount1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents T_Amount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_weight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents T_vol As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.T_weight1 = New DevExpress.XtraEditors.TextEdit
        Me.T_vol1 = New DevExpress.XtraEditors.TextEdit
        Me.T_Amount1 = New DevExpress.XtraEditors.TextEdit
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.T_Amount = New DevExpress.XtraEditors.TextEdit
        Me.T_weight = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.T_vol = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.B_Person = New DevExpress.XtraEditors.ButtonEdit
        Me.m_memo = New DevExpress.XtraEditors.MemoEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.C_Check = New DevExpress.XtraEditors.ComboBoxEdit
        Me.CheckDate = New DevExpress.XtraEditors.DateEdit
        Me.t_CheckNo = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckTime = New DevExpress.XtraEditors.TimeEdit
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.b_exit = New DevExpress.XtraEditors.SimpleButton
        Me.b_save = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_weight1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_vol1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Amount1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_weight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_vol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_Person.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_memo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Check.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_CheckNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.T_weight1)
        Me.GroupBox1.Controls.Add(Me.T_vol1)
        Me.GroupBox1.Controls.Add(Me.T_Amount1)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.T_Amount)
        Me.GroupBox1.Controls.Add(Me.T_weight)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.T_vol)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.B_Person)
        Me.GroupBox1.Controls.Add(Me.m_memo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.C_Check)
        Me.GroupBox1.Controls.Add(Me.CheckDate)
        Me.GroupBox1.Controls.Add(Me.t_CheckNo)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CheckTime)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(384, 163)
        Me.GroupBox1.TabIndex = 96
        Me.GroupBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(208, 32)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(159, 8)
        Me.GroupBox3.TabIndex = 363
        Me.GroupBox3.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(360, 53)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 16)
        Me.Label10.TabIndex = 371
        Me.Label10.Text = "kg"
        '
        'T_weight1
        '
        Me.T_weight1.EditValue = ""
        Me.T_weight1.Location = New System.Drawing.Point(296, 45)
        Me.T_weight1.Name = "T_weight1"
        Me.T_weight1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_weight1.Size = New System.Drawing.Size(64, 21)
        Me.T_weight1.TabIndex = 369
        '
        'T_vol1
        '
        Me.T_vol1.EditValue = ""
        Me.T_vol1.Location = New System.Drawing.Point(176, 45)
        Me.T_vol1.Name = "T_vol1"
        Me.T_vol1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_vol1.Size = New System.Drawing.Size(64, 21)
        Me.T_vol1.TabIndex = 365
        '
        'T_Amount1
        '
        Me.T_Amount1.EditValue = ""
        Me.T_Amount1.Location = New System.Drawing.Point(64, 45)
        Me.T_Amount1.Name = "T_Amount1"
        Me.T_Amount1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Amount1.Size = New System.Drawing.Size(64, 21)
        Me.T_Amount1.TabIndex = 370
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(3, 65)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(379, 8)
        Me.GroupBox4.TabIndex = 373
        Me.GroupBox4.TabStop = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(240, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 16)
        Me.Label8.TabIndex = 372
        Me.Label8.Text = "m3"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(128, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 367
        Me.Label12.Text = "体  积："
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(4, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 366
        Me.Label13.Text = "数    量："
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(216, 16)
        Me.Label5.TabIndex = 364
        Me.Label5.Text = "实际数据（通过无须重新输入数据）"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(240, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 16)
        Me.Label16.TabIndex = 362
        Me.Label16.Text = "m3"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(360, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(22, 16)
        Me.Label15.TabIndex = 361
        Me.Label15.Text = "kg"
        '
        'T_Amount
        '
        Me.T_Amount.EditValue = ""
        Me.T_Amount.Location = New System.Drawing.Point(64, 10)
        Me.T_Amount.Name = "T_Amount"
        Me.T_Amount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Amount.Properties.ReadOnly = True
        Me.T_Amount.Size = New System.Drawing.Size(64, 21)
        Me.T_Amount.TabIndex = 360
        '
        'T_weight
        '
        Me.T_weight.EditValue = ""
        Me.T_weight.Location = New System.Drawing.Point(296, 10)
        Me.T_weight.Name = "T_weight"
        Me.T_weight.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_weight.Properties.ReadOnly = True
        Me.T_weight.Size = New System.Drawing.Size(64, 21)
        Me.T_weight.TabIndex = 359
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(260, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 16)
        Me.Label7.TabIndex = 358
        Me.Label7.Text = "重量："
        '
        'T_vol
        '
        Me.T_vol.EditValue = ""
        Me.T_vol.Location = New System.Drawing.Point(176, 10)
        Me.T_vol.Name = "T_vol"
        Me.T_vol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_vol.Properties.ReadOnly = True
        Me.T_vol.Size = New System.Drawing.Size(64, 21)
        Me.T_vol.TabIndex = 355
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(128, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 16)
        Me.Label9.TabIndex = 357
        Me.Label9.Text = "体  积："
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(4, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 356
        Me.Label6.Text = "数    量："
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(260, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 16)
        Me.Label11.TabIndex = 368
        Me.Label11.Text = "重量："
        '
        'B_Person
        '
        Me.B_Person.EditValue = ""
        Me.B_Person.Location = New System.Drawing.Point(288, 75)
        Me.B_Person.Name = "B_Person"
        Me.B_Person.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_Person.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.B_Person.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_Person.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Person.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Person.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Person.Properties.ReadOnly = True
        Me.B_Person.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.B_Person.Size = New System.Drawing.Size(88, 21)
        Me.B_Person.TabIndex = 1
        '
        'm_memo
        '
        Me.m_memo.EditValue = ""
        Me.m_memo.Location = New System.Drawing.Point(66, 119)
        Me.m_memo.Name = "m_memo"
        Me.m_memo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.m_memo.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.m_memo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.m_memo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.m_memo.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.m_memo.Size = New System.Drawing.Size(312, 40)
        Me.m_memo.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 16)
        Me.Label4.TabIndex = 217
        Me.Label4.Text = "备    注："
        '
        'C_Check
        '
        Me.C_Check.EditValue = ""
        Me.C_Check.Location = New System.Drawing.Point(288, 97)
        Me.C_Check.Name = "C_Check"
        Me.C_Check.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_Check.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_Check.Properties.Items.AddRange(New Object() {"", "1/验货通过", "2/验货未通过"})
        Me.C_Check.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_Check.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_Check.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_Check.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_Check.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.C_Check.Size = New System.Drawing.Size(88, 21)
        Me.C_Check.TabIndex = 4
        '
        'CheckDate
        '
        Me.CheckDate.EditValue = ""
        Me.CheckDate.Location = New System.Drawing.Point(66, 97)
        Me.CheckDate.Name = "CheckDate"
        Me.CheckDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CheckDate.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.CheckDate.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.CheckDate.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.CheckDate.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.CheckDate.Size = New System.Drawing.Size(96, 21)
        Me.CheckDate.TabIndex = 2
        '
        't_CheckNo
        '
        Me.t_CheckNo.EditValue = ""
        Me.t_CheckNo.Location = New System.Drawing.Point(66, 75)
        Me.t_CheckNo.Name = "t_CheckNo"
        Me.t_CheckNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_CheckNo.Properties.ReadOnly = True
        Me.t_CheckNo.Size = New System.Drawing.Size(168, 21)
        Me.t_CheckNo.TabIndex = 98
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(240, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "验  货："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 96
        Me.Label1.Text = "验货时间："
        '
        'CheckTime
        '
        Me.CheckTime.EditValue = New Date(CType(0, Long))
        Me.CheckTime.Location = New System.Drawing.Point(162, 97)
        Me.CheckTime.Name = "CheckTime"
        Me.CheckTime.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.CheckTime.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.CheckTime.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.CheckTime.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.CheckTime.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.CheckTime.Properties.UseCtrlIncrement = False
        Me.CheckTime.Size = New System.Drawing.Size(72, 21)
        Me.CheckTime.TabIndex = 3
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(6, 80)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(68, 16)
        Me.Label35.TabIndex = 92
        Me.Label35.Text = "验货编号："
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(240, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "验货人："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.b_exit)
        Me.GroupBox2.Controls.Add(Me.b_save)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 155)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(384, 40)
        Me.GroupBox2.TabIndex = 97
        Me.GroupBox2.TabStop = False
        '
        'b_exit
        '
        Me.b_exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_exit.Appearance.Options.UseForeColor = True
        Me.b_exit.Location = New System.Drawing.Point(304, 12)
        Me.b_exit.LookAndFeel.SkinName = "Money Twins"
        Me.b_exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_exit.LookAndFeel.UseWindowsXPTheme = False
        Me.b_exit.Name = "b_exit"
        Me.b_exit.Size = New System.Drawing.Size(72, 23)
        Me.b_exit.TabIndex = 7
        Me.b_exit.Text = "退出"
        '
        'b_save
        '
        Me.b_save.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_save.Appearance.Options.UseForeColor = True
        Me.b_save.Location = New System.Drawing.Point(216, 12)
        Me.b_save.LookAndFeel.SkinName = "Money Twins"
        Me.b_save.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_save.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_save.LookAndFeel.UseWindowsXPTheme = False
        Me.b_save.Name = "b_save"
        Me.b_save.Size = New System.Drawing.Size(72, 23)
        Me.b_save.TabIndex = 6
        Me.b_save.Text = "验货"
        '
        'FormOutCheckDetail
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(390, 197)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormOutCheckDetail"
        Me.Text = "出库检验"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_weight1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_vol1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Amount1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_weight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_vol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_Person.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_memo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Check.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_CheckNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
