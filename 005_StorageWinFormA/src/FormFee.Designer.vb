<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFee
    Inherits StorageCommonA.FormCss

    'Form overrides dispose to clean up the component list.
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents B_FeeType As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents T_money As DevExpress.XtraEditors.TextEdit
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents t_id As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_billno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_AccountNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents C_IO As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents m_memo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents B_FeeObject As DevExpress.XtraEditors.ButtonEdit
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.B_FeeObject = New DevExpress.XtraEditors.ButtonEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.m_memo = New DevExpress.XtraEditors.MemoEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.C_IO = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.T_billno = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.T_money = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.B_FeeType = New DevExpress.XtraEditors.ButtonEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.T_AccountNo = New DevExpress.XtraEditors.TextEdit
        Me.时间控件 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.t_id = New System.Windows.Forms.Label
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Save = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.B_FeeObject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_memo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_IO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_money.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_FeeType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_AccountNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.B_FeeObject)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.m_memo)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.C_IO)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.T_billno)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.T_money)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.B_FeeType)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.T_AccountNo)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 120)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'B_FeeObject
        '
        Me.B_FeeObject.EditValue = ""
        Me.B_FeeObject.Location = New System.Drawing.Point(68, 54)
        Me.B_FeeObject.Name = "B_FeeObject"
        Me.B_FeeObject.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_FeeObject.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_FeeObject.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_FeeObject.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_FeeObject.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_FeeObject.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_FeeObject.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.B_FeeObject.Size = New System.Drawing.Size(96, 21)
        Me.B_FeeObject.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(4, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 16)
        Me.Label6.TabIndex = 250
        Me.Label6.Text = "费用对象："
        '
        'm_memo
        '
        Me.m_memo.EditValue = ""
        Me.m_memo.Location = New System.Drawing.Point(68, 76)
        Me.m_memo.Name = "m_memo"
        Me.m_memo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.m_memo.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.m_memo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.m_memo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.m_memo.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.m_memo.Size = New System.Drawing.Size(238, 40)
        Me.m_memo.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(4, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 249
        Me.Label5.Text = "备    注："
        '
        'C_IO
        '
        Me.C_IO.EditValue = "应收"
        Me.C_IO.Location = New System.Drawing.Point(216, 32)
        Me.C_IO.Name = "C_IO"
        Me.C_IO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_IO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_IO.Properties.Items.AddRange(New Object() {"应付", "应收"})
        Me.C_IO.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_IO.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_IO.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_IO.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_IO.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.C_IO.Size = New System.Drawing.Size(90, 21)
        Me.C_IO.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(168, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 246
        Me.Label4.Text = "收/付 ："
        '
        'T_billno
        '
        Me.T_billno.EditValue = ""
        Me.T_billno.Location = New System.Drawing.Point(216, 10)
        Me.T_billno.Name = "T_billno"
        Me.T_billno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_billno.Properties.ReadOnly = True
        Me.T_billno.Size = New System.Drawing.Size(90, 21)
        Me.T_billno.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(168, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 244
        Me.Label3.Text = "委托号："
        '
        'T_money
        '
        Me.T_money.EditValue = ""
        Me.T_money.Location = New System.Drawing.Point(216, 54)
        Me.T_money.Name = "T_money"
        Me.T_money.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_money.Size = New System.Drawing.Size(90, 21)
        Me.T_money.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(168, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 242
        Me.Label2.Text = "金  额："
        '
        'B_FeeType
        '
        Me.B_FeeType.EditValue = ""
        Me.B_FeeType.Location = New System.Drawing.Point(68, 32)
        Me.B_FeeType.Name = "B_FeeType"
        Me.B_FeeType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_FeeType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_FeeType.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_FeeType.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_FeeType.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_FeeType.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_FeeType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.B_FeeType.Size = New System.Drawing.Size(96, 21)
        Me.B_FeeType.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 240
        Me.Label1.Text = "费用类型："
        '
        'T_AccountNo
        '
        Me.T_AccountNo.EditValue = ""
        Me.T_AccountNo.Location = New System.Drawing.Point(68, 10)
        Me.T_AccountNo.Name = "T_AccountNo"
        Me.T_AccountNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_AccountNo.Properties.ReadOnly = True
        Me.T_AccountNo.Size = New System.Drawing.Size(96, 21)
        Me.T_AccountNo.TabIndex = 1
        '
        '时间控件
        '
        Me.时间控件.Location = New System.Drawing.Point(4, 14)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(72, 16)
        Me.时间控件.TabIndex = 238
        Me.时间控件.Text = "帐 单 号："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.t_id)
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Clear)
        Me.GroupBox2.Controls.Add(Me.B_Save)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(312, 38)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        't_id
        '
        Me.t_id.Location = New System.Drawing.Point(8, 40)
        Me.t_id.Name = "t_id"
        Me.t_id.Size = New System.Drawing.Size(16, 8)
        Me.t_id.TabIndex = 18
        Me.t_id.Visible = False
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(224, 8)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(64, 25)
        Me.B_Exit.TabIndex = 10
        Me.B_Exit.Text = "退出"
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(128, 8)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(64, 25)
        Me.B_Clear.TabIndex = 9
        Me.B_Clear.Text = "清除"
        '
        'B_Save
        '
        Me.B_Save.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Save.Appearance.Options.UseForeColor = True
        Me.B_Save.Location = New System.Drawing.Point(32, 8)
        Me.B_Save.LookAndFeel.SkinName = "Money Twins"
        Me.B_Save.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Save.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Save.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(64, 25)
        Me.B_Save.TabIndex = 8
        Me.B_Save.Text = "保存"
        '
        'FormFee
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(320, 157)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormFee"
        Me.Text = "费用信息"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.B_FeeObject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_memo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_IO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_money.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_FeeType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_AccountNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
