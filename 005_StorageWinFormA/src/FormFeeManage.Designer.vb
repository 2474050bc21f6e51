Partial Class FormFeeManage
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
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_AddFee As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_SelectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Over As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Check As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Auditing As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Sign As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Amend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_NotAuditing As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_NotCheck As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_StatMoney As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_ReShow As DevExpress.XtraEditors.SimpleButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.B_Amend = New DevExpress.XtraEditors.SimpleButton
        Me.B_Sign = New DevExpress.XtraEditors.SimpleButton
        Me.B_ReShow = New DevExpress.XtraEditors.SimpleButton
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_SelectAll = New DevExpress.XtraEditors.SimpleButton
        Me.B_Delete = New DevExpress.XtraEditors.SimpleButton
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton
        Me.B_AddFee = New DevExpress.XtraEditors.SimpleButton
        Me.B_Over = New DevExpress.XtraEditors.SimpleButton
        Me.B_Check = New DevExpress.XtraEditors.SimpleButton
        Me.B_Auditing = New DevExpress.XtraEditors.SimpleButton
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.B_NotAuditing = New DevExpress.XtraEditors.SimpleButton
        Me.B_NotCheck = New DevExpress.XtraEditors.SimpleButton
        Me.B_StatMoney = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SimpleButton1)
        Me.GroupBox2.Controls.Add(Me.B_Amend)
        Me.GroupBox2.Controls.Add(Me.B_Sign)
        Me.GroupBox2.Controls.Add(Me.B_ReShow)
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_SelectAll)
        Me.GroupBox2.Controls.Add(Me.B_Delete)
        Me.GroupBox2.Controls.Add(Me.B_Search)
        Me.GroupBox2.Controls.Add(Me.B_AddFee)
        Me.GroupBox2.Controls.Add(Me.B_Over)
        Me.GroupBox2.Controls.Add(Me.B_Check)
        Me.GroupBox2.Controls.Add(Me.B_Auditing)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(776, 38)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(8, 8)
        Me.SimpleButton1.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(96, 25)
        Me.SimpleButton1.TabIndex = 12
        Me.SimpleButton1.Text = "查看所有帐单"
        '
        'B_Amend
        '
        Me.B_Amend.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Amend.Appearance.Options.UseForeColor = True
        Me.B_Amend.Location = New System.Drawing.Point(284, 8)
        Me.B_Amend.LookAndFeel.SkinName = "Money Twins"
        Me.B_Amend.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Amend.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Amend.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Amend.Name = "B_Amend"
        Me.B_Amend.Size = New System.Drawing.Size(60, 25)
        Me.B_Amend.TabIndex = 4
        Me.B_Amend.Text = "修改"
        '
        'B_Sign
        '
        Me.B_Sign.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Sign.Appearance.Options.UseForeColor = True
        Me.B_Sign.Location = New System.Drawing.Point(464, 8)
        Me.B_Sign.LookAndFeel.SkinName = "Money Twins"
        Me.B_Sign.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Sign.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Sign.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Sign.Name = "B_Sign"
        Me.B_Sign.Size = New System.Drawing.Size(60, 25)
        Me.B_Sign.TabIndex = 7
        Me.B_Sign.Text = "签字"
        '
        'B_ReShow
        '
        Me.B_ReShow.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_ReShow.Appearance.Options.UseForeColor = True
        Me.B_ReShow.Location = New System.Drawing.Point(584, 8)
        Me.B_ReShow.LookAndFeel.SkinName = "Money Twins"
        Me.B_ReShow.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_ReShow.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_ReShow.LookAndFeel.UseWindowsXPTheme = False
        Me.B_ReShow.Name = "B_ReShow"
        Me.B_ReShow.Size = New System.Drawing.Size(60, 25)
        Me.B_ReShow.TabIndex = 9
        Me.B_ReShow.Text = "刷新"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(704, 8)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 11
        Me.B_Exit.Text = "退出"
        '
        'B_SelectAll
        '
        Me.B_SelectAll.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_SelectAll.Appearance.Options.UseForeColor = True
        Me.B_SelectAll.Location = New System.Drawing.Point(644, 8)
        Me.B_SelectAll.LookAndFeel.SkinName = "Money Twins"
        Me.B_SelectAll.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_SelectAll.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_SelectAll.LookAndFeel.UseWindowsXPTheme = False
        Me.B_SelectAll.Name = "B_SelectAll"
        Me.B_SelectAll.Size = New System.Drawing.Size(60, 25)
        Me.B_SelectAll.TabIndex = 10
        Me.B_SelectAll.Text = "全选"
        '
        'B_Delete
        '
        Me.B_Delete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Delete.Appearance.Options.UseForeColor = True
        Me.B_Delete.Location = New System.Drawing.Point(224, 8)
        Me.B_Delete.LookAndFeel.SkinName = "Money Twins"
        Me.B_Delete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Delete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Delete.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(60, 25)
        Me.B_Delete.TabIndex = 3
        Me.B_Delete.Text = "删除"
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(104, 8)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(60, 25)
        Me.B_Search.TabIndex = 1
        Me.B_Search.Text = "查询"
        '
        'B_AddFee
        '
        Me.B_AddFee.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_AddFee.Appearance.Options.UseForeColor = True
        Me.B_AddFee.Location = New System.Drawing.Point(164, 8)
        Me.B_AddFee.LookAndFeel.SkinName = "Money Twins"
        Me.B_AddFee.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_AddFee.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_AddFee.LookAndFeel.UseWindowsXPTheme = False
        Me.B_AddFee.Name = "B_AddFee"
        Me.B_AddFee.Size = New System.Drawing.Size(60, 25)
        Me.B_AddFee.TabIndex = 2
        Me.B_AddFee.Text = "新增"
        '
        'B_Over
        '
        Me.B_Over.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Over.Appearance.Options.UseForeColor = True
        Me.B_Over.Location = New System.Drawing.Point(524, 8)
        Me.B_Over.LookAndFeel.SkinName = "Money Twins"
        Me.B_Over.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Over.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Over.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Over.Name = "B_Over"
        Me.B_Over.Size = New System.Drawing.Size(60, 25)
        Me.B_Over.TabIndex = 8
        Me.B_Over.Text = "销帐"
        '
        'B_Check
        '
        Me.B_Check.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Check.Appearance.Options.UseForeColor = True
        Me.B_Check.Location = New System.Drawing.Point(404, 8)
        Me.B_Check.LookAndFeel.SkinName = "Money Twins"
        Me.B_Check.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Check.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Check.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Check.Name = "B_Check"
        Me.B_Check.Size = New System.Drawing.Size(60, 25)
        Me.B_Check.TabIndex = 6
        Me.B_Check.Text = "对账"
        '
        'B_Auditing
        '
        Me.B_Auditing.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Auditing.Appearance.Options.UseForeColor = True
        Me.B_Auditing.Location = New System.Drawing.Point(345, 8)
        Me.B_Auditing.LookAndFeel.SkinName = "Money Twins"
        Me.B_Auditing.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Auditing.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Auditing.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Auditing.Name = "B_Auditing"
        Me.B_Auditing.Size = New System.Drawing.Size(60, 25)
        Me.B_Auditing.TabIndex = 5
        Me.B_Auditing.Text = "审核"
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
        Me.DataGrid1.Location = New System.Drawing.Point(4, 40)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(776, 408)
        Me.DataGrid1.TabIndex = 4
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.B_StatMoney)
        Me.GroupBox4.Controls.Add(Me.TextEdit10)
        Me.GroupBox4.Controls.Add(Me.TextEdit11)
        Me.GroupBox4.Controls.Add(Me.TextEdit12)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Location = New System.Drawing.Point(172, 448)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(608, 36)
        Me.GroupBox4.TabIndex = 34
        Me.GroupBox4.TabStop = False
        '
        'TextEdit10
        '
        Me.TextEdit10.EditValue = ""
        Me.TextEdit10.Location = New System.Drawing.Point(160, 10)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit10.Properties.ReadOnly = True
        Me.TextEdit10.Size = New System.Drawing.Size(80, 21)
        Me.TextEdit10.TabIndex = 37
        '
        'TextEdit11
        '
        Me.TextEdit11.EditValue = ""
        Me.TextEdit11.Location = New System.Drawing.Point(328, 10)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit11.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit11.Properties.ReadOnly = True
        Me.TextEdit11.Size = New System.Drawing.Size(80, 21)
        Me.TextEdit11.TabIndex = 36
        '
        'TextEdit12
        '
        Me.TextEdit12.EditValue = ""
        Me.TextEdit12.Location = New System.Drawing.Point(480, 10)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit12.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit12.Properties.ReadOnly = True
        Me.TextEdit12.Size = New System.Drawing.Size(80, 21)
        Me.TextEdit12.TabIndex = 35
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(432, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "总余额："
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(264, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "应付金额："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(96, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 12)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "应收金额："
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.B_NotAuditing)
        Me.GroupBox3.Controls.Add(Me.B_NotCheck)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 448)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(168, 36)
        Me.GroupBox3.TabIndex = 33
        Me.GroupBox3.TabStop = False
        '
        'B_NotAuditing
        '
        Me.B_NotAuditing.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_NotAuditing.Appearance.Options.UseForeColor = True
        Me.B_NotAuditing.Location = New System.Drawing.Point(16, 8)
        Me.B_NotAuditing.LookAndFeel.SkinName = "Money Twins"
        Me.B_NotAuditing.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_NotAuditing.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_NotAuditing.LookAndFeel.UseWindowsXPTheme = False
        Me.B_NotAuditing.Name = "B_NotAuditing"
        Me.B_NotAuditing.Size = New System.Drawing.Size(64, 23)
        Me.B_NotAuditing.TabIndex = 12
        Me.B_NotAuditing.Text = "取消审核"
        '
        'B_NotCheck
        '
        Me.B_NotCheck.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_NotCheck.Appearance.Options.UseForeColor = True
        Me.B_NotCheck.Location = New System.Drawing.Point(88, 8)
        Me.B_NotCheck.LookAndFeel.SkinName = "Money Twins"
        Me.B_NotCheck.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_NotCheck.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_NotCheck.LookAndFeel.UseWindowsXPTheme = False
        Me.B_NotCheck.Name = "B_NotCheck"
        Me.B_NotCheck.Size = New System.Drawing.Size(64, 23)
        Me.B_NotCheck.TabIndex = 13
        Me.B_NotCheck.Text = "取消对帐"
        '
        'B_StatMoney
        '
        Me.B_StatMoney.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_StatMoney.Appearance.Options.UseForeColor = True
        Me.B_StatMoney.Location = New System.Drawing.Point(17, 8)
        Me.B_StatMoney.LookAndFeel.SkinName = "Money Twins"
        Me.B_StatMoney.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_StatMoney.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_StatMoney.LookAndFeel.UseWindowsXPTheme = False
        Me.B_StatMoney.Name = "B_StatMoney"
        Me.B_StatMoney.Size = New System.Drawing.Size(64, 23)
        Me.B_StatMoney.TabIndex = 38
        Me.B_StatMoney.Text = "统计金额"
        '
        'FormFeeManage
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(784, 485)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormFeeManage"
        Me.Text = "帐单操作"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
