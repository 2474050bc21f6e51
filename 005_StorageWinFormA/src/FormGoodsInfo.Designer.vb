Partial Class FormGoodsInfo
    Inherits StorageCommonA.FormCss

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents T_GoodsName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Amount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents t_id As System.Windows.Forms.Label
    Friend WithEvents b_exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b_clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents T_CheckNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents T_Type As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents T_memo As DevExpress.XtraEditors.MemoEdit
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.T_memo = New DevExpress.XtraEditors.MemoEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.T_Type = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.T_CheckNo = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.T_Amount = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.T_GoodsName = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.t_id = New System.Windows.Forms.Label
        Me.b_exit = New DevExpress.XtraEditors.SimpleButton
        Me.b_clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_save = New DevExpress.XtraEditors.SimpleButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_memo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_CheckNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_memo)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.T_Type)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.T_CheckNo)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.T_Amount)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.T_GoodsName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(430, 76)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'T_memo
        '
        Me.T_memo.EditValue = ""
        Me.T_memo.Location = New System.Drawing.Point(202, 32)
        Me.T_memo.Name = "T_memo"
        Me.T_memo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_memo.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_memo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_memo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_memo.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_memo.Size = New System.Drawing.Size(214, 40)
        Me.T_memo.TabIndex = 467
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(140, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 16)
        Me.Label8.TabIndex = 468
        Me.Label8.Text = "备    注："
        '
        'T_Type
        '
        Me.T_Type.EditValue = ""
        Me.T_Type.Location = New System.Drawing.Point(344, 10)
        Me.T_Type.Name = "T_Type"
        Me.T_Type.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Type.Properties.ReadOnly = True
        Me.T_Type.Size = New System.Drawing.Size(72, 21)
        Me.T_Type.TabIndex = 465
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.Location = New System.Drawing.Point(280, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 466
        Me.Label4.Text = "货物型号："
        '
        'T_CheckNo
        '
        Me.T_CheckNo.EditValue = ""
        Me.T_CheckNo.Enabled = False
        Me.T_CheckNo.Location = New System.Drawing.Point(58, 10)
        Me.T_CheckNo.Name = "T_CheckNo"
        Me.T_CheckNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_CheckNo.Size = New System.Drawing.Size(80, 21)
        Me.T_CheckNo.TabIndex = 1
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label38.Location = New System.Drawing.Point(6, 14)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 16)
        Me.Label38.TabIndex = 332
        Me.Label38.Text = "盘点号："
        '
        'T_Amount
        '
        Me.T_Amount.EditValue = ""
        Me.T_Amount.Location = New System.Drawing.Point(58, 32)
        Me.T_Amount.Name = "T_Amount"
        Me.T_Amount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Amount.Size = New System.Drawing.Size(80, 21)
        Me.T_Amount.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 326
        Me.Label6.Text = "件  数："
        '
        'T_GoodsName
        '
        Me.T_GoodsName.EditValue = ""
        Me.T_GoodsName.Location = New System.Drawing.Point(202, 10)
        Me.T_GoodsName.Name = "T_GoodsName"
        Me.T_GoodsName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsName.Properties.ReadOnly = True
        Me.T_GoodsName.Size = New System.Drawing.Size(72, 21)
        Me.T_GoodsName.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Location = New System.Drawing.Point(140, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 322
        Me.Label1.Text = "货物名称："
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.t_id)
        Me.GroupBox3.Controls.Add(Me.b_exit)
        Me.GroupBox3.Controls.Add(Me.b_clear)
        Me.GroupBox3.Controls.Add(Me.B_save)
        Me.GroupBox3.Location = New System.Drawing.Point(2, 71)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(430, 38)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        '
        't_id
        '
        Me.t_id.Location = New System.Drawing.Point(96, 16)
        Me.t_id.Name = "t_id"
        Me.t_id.Size = New System.Drawing.Size(16, 8)
        Me.t_id.TabIndex = 12
        Me.t_id.Visible = False
        '
        'b_exit
        '
        Me.b_exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_exit.Appearance.Options.UseForeColor = True
        Me.b_exit.Location = New System.Drawing.Point(272, 8)
        Me.b_exit.LookAndFeel.SkinName = "Money Twins"
        Me.b_exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_exit.LookAndFeel.UseWindowsXPTheme = False
        Me.b_exit.Name = "b_exit"
        Me.b_exit.Size = New System.Drawing.Size(64, 23)
        Me.b_exit.TabIndex = 8
        Me.b_exit.Text = "退出"
        '
        'b_clear
        '
        Me.b_clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_clear.Appearance.Options.UseForeColor = True
        Me.b_clear.Location = New System.Drawing.Point(192, 8)
        Me.b_clear.LookAndFeel.SkinName = "Money Twins"
        Me.b_clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_clear.LookAndFeel.UseWindowsXPTheme = False
        Me.b_clear.Name = "b_clear"
        Me.b_clear.Size = New System.Drawing.Size(64, 23)
        Me.b_clear.TabIndex = 7
        Me.b_clear.Text = "清除"
        '
        'B_save
        '
        Me.B_save.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_save.Appearance.Options.UseForeColor = True
        Me.B_save.Location = New System.Drawing.Point(112, 8)
        Me.B_save.LookAndFeel.SkinName = "Money Twins"
        Me.B_save.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_save.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_save.LookAndFeel.UseWindowsXPTheme = False
        Me.B_save.Name = "B_save"
        Me.B_save.Size = New System.Drawing.Size(64, 23)
        Me.B_save.TabIndex = 6
        Me.B_save.Text = "保存"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(138, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 370
        Me.Label5.Text = "件"
        '
        'FormGoodsInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(433, 111)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Name = "FormGoodsInfo"
        Me.Text = "盘点货物信息"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_memo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_CheckNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
