<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSign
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

    Private components As System.ComponentModel.IContainer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents b_exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b_save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_person As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t_signno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents signTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents signDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents C_sign As DevExpress.XtraEditors.ComboBoxEdit
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.b_exit = New DevExpress.XtraEditors.SimpleButton
        Me.b_save = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.C_sign = New DevExpress.XtraEditors.ComboBoxEdit
        Me.signTime = New DevExpress.XtraEditors.TimeEdit
        Me.signDate = New DevExpress.XtraEditors.DateEdit
        Me.t_signno = New DevExpress.XtraEditors.TextEdit
        Me.T_person = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.C_sign.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.signTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.signDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_signno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_person.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.b_exit)
        Me.GroupBox2.Controls.Add(Me.b_save)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 38)
        Me.GroupBox2.TabIndex = 95
        Me.GroupBox2.TabStop = False
        '
        'b_exit
        '
        Me.b_exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_exit.Appearance.Options.UseForeColor = True
        Me.b_exit.Location = New System.Drawing.Point(288, 8)
        Me.b_exit.LookAndFeel.SkinName = "Money Twins"
        Me.b_exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_exit.LookAndFeel.UseWindowsXPTheme = False
        Me.b_exit.Name = "b_exit"
        Me.b_exit.Size = New System.Drawing.Size(72, 23)
        Me.b_exit.TabIndex = 93
        Me.b_exit.Text = "退出"
        '
        'b_save
        '
        Me.b_save.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_save.Appearance.Options.UseForeColor = True
        Me.b_save.Location = New System.Drawing.Point(200, 8)
        Me.b_save.LookAndFeel.SkinName = "Money Twins"
        Me.b_save.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_save.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_save.LookAndFeel.UseWindowsXPTheme = False
        Me.b_save.Name = "b_save"
        Me.b_save.Size = New System.Drawing.Size(72, 23)
        Me.b_save.TabIndex = 92
        Me.b_save.Text = "签字"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.C_sign)
        Me.GroupBox1.Controls.Add(Me.signTime)
        Me.GroupBox1.Controls.Add(Me.signDate)
        Me.GroupBox1.Controls.Add(Me.t_signno)
        Me.GroupBox1.Controls.Add(Me.T_person)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 64)
        Me.GroupBox1.TabIndex = 94
        Me.GroupBox1.TabStop = False
        '
        'C_sign
        '
        Me.C_sign.EditValue = "1/已签字"
        Me.C_sign.Location = New System.Drawing.Point(288, 34)
        Me.C_sign.Name = "C_sign"
        Me.C_sign.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_sign.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.C_sign.Properties.Items.AddRange(New Object() {"1/已签字", "2/退回"})
        Me.C_sign.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_sign.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_sign.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_sign.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_sign.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.C_sign.Size = New System.Drawing.Size(72, 21)
        Me.C_sign.TabIndex = 103
        '
        'signTime
        '
        Me.signTime.EditValue = New Date(CType(0, Long))
        Me.signTime.Location = New System.Drawing.Point(160, 34)
        Me.signTime.Name = "signTime"
        Me.signTime.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.signTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.signTime.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.signTime.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.signTime.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.signTime.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.signTime.Properties.UseCtrlIncrement = False
        Me.signTime.Size = New System.Drawing.Size(72, 21)
        Me.signTime.TabIndex = 102
        '
        'signDate
        '
        Me.signDate.EditValue = ""
        Me.signDate.Location = New System.Drawing.Point(64, 34)
        Me.signDate.Name = "signDate"
        Me.signDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.signDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.signDate.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.signDate.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.signDate.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.signDate.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.signDate.Size = New System.Drawing.Size(96, 21)
        Me.signDate.TabIndex = 101
        '
        't_signno
        '
        Me.t_signno.EditValue = ""
        Me.t_signno.Location = New System.Drawing.Point(64, 10)
        Me.t_signno.Name = "t_signno"
        Me.t_signno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_signno.Properties.ReadOnly = True
        Me.t_signno.Size = New System.Drawing.Size(168, 21)
        Me.t_signno.TabIndex = 100
        '
        'T_person
        '
        Me.T_person.EditValue = ""
        Me.T_person.Location = New System.Drawing.Point(288, 10)
        Me.T_person.Name = "T_person"
        Me.T_person.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_person.Properties.ReadOnly = True
        Me.T_person.Size = New System.Drawing.Size(72, 21)
        Me.T_person.TabIndex = 99
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(250, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 16)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "签字："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 96
        Me.Label1.Text = "签字时间："
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(4, 14)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 16)
        Me.Label35.TabIndex = 92
        Me.Label35.Text = "签字编号："
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(236, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "签字人："
        '
        'FormSign
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(376, 109)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormSign"
        Me.Text = "签字"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.C_sign.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.signTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.signDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_signno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_person.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
