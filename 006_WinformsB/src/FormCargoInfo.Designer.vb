Partial Class FormCargoInfo
    Inherits WinformsB.BasicForm

    'Windows Form Designer generated code
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents l_id As System.Windows.Forms.Label
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents t_code As System.Windows.Forms.TextBox
    Friend WithEvents t_name As System.Windows.Forms.TextBox
    Friend WithEvents DG As MyControl.myDataGrid
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents T_Memo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents T_area As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents T_NowNum As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents T_Type As System.Windows.Forms.TextBox
    Friend WithEvents T_MaxLoadage As System.Windows.Forms.TextBox
    Friend WithEvents T_MaxVol As System.Windows.Forms.TextBox
    Friend WithEvents T_MaxNum As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.l_id = New System.Windows.Forms.Label
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.T_MaxNum = New System.Windows.Forms.TextBox
        Me.T_MaxVol = New System.Windows.Forms.TextBox
        Me.T_MaxLoadage = New System.Windows.Forms.TextBox
        Me.T_Type = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.T_NowNum = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.T_area = New System.Windows.Forms.TextBox
        Me.T_Memo = New DevExpress.XtraEditors.MemoEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.t_name = New System.Windows.Forms.TextBox
        Me.t_code = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DG = New MyControl.myDataGrid
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_Memo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.l_id)
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Clear)
        Me.GroupBox2.Location = New System.Drawing.Point(424, 115)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(56, 269)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        '
        'l_id
        '
        Me.l_id.Location = New System.Drawing.Point(8, 16)
        Me.l_id.Name = "l_id"
        Me.l_id.Size = New System.Drawing.Size(40, 16)
        Me.l_id.TabIndex = 27
        Me.l_id.Visible = False
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(4, 128)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(48, 23)
        Me.B_Exit.TabIndex = 19
        Me.B_Exit.Text = "退出"
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(4, 96)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(48, 23)
        Me.B_Clear.TabIndex = 18
        Me.B_Clear.Text = "刷新"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_MaxNum)
        Me.GroupBox1.Controls.Add(Me.T_MaxVol)
        Me.GroupBox1.Controls.Add(Me.T_MaxLoadage)
        Me.GroupBox1.Controls.Add(Me.T_Type)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.T_NowNum)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.T_area)
        Me.GroupBox1.Controls.Add(Me.T_Memo)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.t_name)
        Me.GroupBox1.Controls.Add(Me.t_code)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(479, 120)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "库位信息"
        '
        'T_MaxNum
        '
        Me.T_MaxNum.BackColor = System.Drawing.Color.White
        Me.T_MaxNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_MaxNum.Location = New System.Drawing.Point(368, 16)
        Me.T_MaxNum.Name = "T_MaxNum"
        Me.T_MaxNum.ReadOnly = True
        Me.T_MaxNum.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.T_MaxNum.Size = New System.Drawing.Size(56, 21)
        Me.T_MaxNum.TabIndex = 5
        Me.T_MaxNum.Text = ""
        '
        'T_MaxVol
        '
        Me.T_MaxVol.BackColor = System.Drawing.Color.White
        Me.T_MaxVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_MaxVol.Location = New System.Drawing.Point(368, 88)
        Me.T_MaxVol.Name = "T_MaxVol"
        Me.T_MaxVol.ReadOnly = True
        Me.T_MaxVol.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.T_MaxVol.Size = New System.Drawing.Size(56, 21)
        Me.T_MaxVol.TabIndex = 8
        Me.T_MaxVol.Text = ""
        '
        'T_MaxLoadage
        '
        Me.T_MaxLoadage.BackColor = System.Drawing.Color.White
        Me.T_MaxLoadage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_MaxLoadage.Location = New System.Drawing.Point(368, 64)
        Me.T_MaxLoadage.Name = "T_MaxLoadage"
        Me.T_MaxLoadage.ReadOnly = True
        Me.T_MaxLoadage.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.T_MaxLoadage.Size = New System.Drawing.Size(56, 21)
        Me.T_MaxLoadage.TabIndex = 7
        Me.T_MaxLoadage.Text = ""
        '
        'T_Type
        '
        Me.T_Type.BackColor = System.Drawing.Color.White
        Me.T_Type.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Type.Location = New System.Drawing.Point(232, 40)
        Me.T_Type.Name = "T_Type"
        Me.T_Type.ReadOnly = True
        Me.T_Type.Size = New System.Drawing.Size(64, 21)
        Me.T_Type.TabIndex = 4
        Me.T_Type.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(432, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 16)
        Me.Label17.TabIndex = 87
        Me.Label17.Text = "层"
        '
        'T_NowNum
        '
        Me.T_NowNum.BackColor = System.Drawing.Color.White
        Me.T_NowNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_NowNum.Location = New System.Drawing.Point(368, 40)
        Me.T_NowNum.Name = "T_NowNum"
        Me.T_NowNum.ReadOnly = True
        Me.T_NowNum.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.T_NowNum.Size = New System.Drawing.Size(56, 21)
        Me.T_NowNum.TabIndex = 6
        Me.T_NowNum.Text = ""
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(304, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 16)
        Me.Label16.TabIndex = 85
        Me.Label16.Text = "当前层数："
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(432, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 16)
        Me.Label15.TabIndex = 84
        Me.Label15.Text = "层"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(304, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 79
        Me.Label8.Text = "最大承重："
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(304, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 16)
        Me.Label13.TabIndex = 83
        Me.Label13.Text = "最大容量："
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(432, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 16)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "立方米"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(432, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 16)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "吨"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(304, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 80
        Me.Label7.Text = "最大体积："
        '
        'T_area
        '
        Me.T_area.BackColor = System.Drawing.Color.White
        Me.T_area.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_area.Location = New System.Drawing.Point(232, 16)
        Me.T_area.Name = "T_area"
        Me.T_area.ReadOnly = True
        Me.T_area.Size = New System.Drawing.Size(64, 21)
        Me.T_area.TabIndex = 3
        Me.T_area.Text = ""
        '
        'T_Memo
        '
        Me.T_Memo.EditValue = ""
        Me.T_Memo.Location = New System.Drawing.Point(72, 64)
        Me.T_Memo.Name = "T_Memo"
        Me.T_Memo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Memo.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_Memo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_Memo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_Memo.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_Memo.Size = New System.Drawing.Size(232, 45)
        Me.T_Memo.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 16)
        Me.Label14.TabIndex = 71
        Me.Label14.Text = "备    注："
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label10.Location = New System.Drawing.Point(168, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 23)
        Me.Label10.TabIndex = 65
        Me.Label10.Text = "库位类型："
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.Location = New System.Drawing.Point(168, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 23)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "所属区域："
        '
        't_name
        '
        Me.t_name.BackColor = System.Drawing.Color.White
        Me.t_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_name.Location = New System.Drawing.Point(72, 40)
        Me.t_name.Name = "t_name"
        Me.t_name.ReadOnly = True
        Me.t_name.Size = New System.Drawing.Size(88, 21)
        Me.t_name.TabIndex = 2
        Me.t_name.Text = ""
        '
        't_code
        '
        Me.t_code.BackColor = System.Drawing.Color.White
        Me.t_code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_code.Location = New System.Drawing.Point(72, 16)
        Me.t_code.Name = "t_code"
        Me.t_code.ReadOnly = True
        Me.t_code.Size = New System.Drawing.Size(88, 21)
        Me.t_code.TabIndex = 1
        Me.t_code.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 23)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "库位编号："
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 23)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "库位名称："
        '
        'DG
        '
        Me.DG.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DG.CaptionForeColor = System.Drawing.Color.Black
        Me.DG.CaptionText = "库内货物信息"
        Me.DG.DataMember = ""
        Me.DG.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG.Location = New System.Drawing.Point(0, 120)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.Size = New System.Drawing.Size(424, 264)
        Me.DG.TabIndex = 20
        '
        'FormCargoInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(482, 384)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DG)
        Me.Name = "FormCargoInfo"
        Me.Text = "库位信息"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_Memo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#Region " Windows 窗体设计器生成的代码 "
    Private components As System.ComponentModel.IContainer
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

End Class
