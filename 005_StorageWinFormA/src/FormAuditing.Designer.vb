Partial Class FormAuditing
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
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents B_Back As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Auditing As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents T_mark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_No As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Person As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.B_Back = New DevExpress.XtraEditors.SimpleButton
        Me.B_Auditing = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.T_Person = New DevExpress.XtraEditors.TextEdit
        Me.T_mark = New DevExpress.XtraEditors.TextEdit
        Me.T_No = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_Person.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_mark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_No.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SimpleButton2)
        Me.GroupBox2.Controls.Add(Me.B_Back)
        Me.GroupBox2.Controls.Add(Me.B_Auditing)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 88)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 38)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Location = New System.Drawing.Point(160, 8)
        Me.SimpleButton2.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton2.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(48, 23)
        Me.SimpleButton2.TabIndex = 6
        Me.SimpleButton2.Text = "退出"
        '
        'B_Back
        '
        Me.B_Back.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Back.Appearance.Options.UseForeColor = True
        Me.B_Back.Location = New System.Drawing.Point(88, 8)
        Me.B_Back.LookAndFeel.SkinName = "Money Twins"
        Me.B_Back.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Back.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Back.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Back.Name = "B_Back"
        Me.B_Back.Size = New System.Drawing.Size(48, 23)
        Me.B_Back.TabIndex = 5
        Me.B_Back.Text = "退回"
        '
        'B_Auditing
        '
        Me.B_Auditing.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Auditing.Appearance.Options.UseForeColor = True
        Me.B_Auditing.Location = New System.Drawing.Point(16, 8)
        Me.B_Auditing.LookAndFeel.SkinName = "Money Twins"
        Me.B_Auditing.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Auditing.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Auditing.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Auditing.Name = "B_Auditing"
        Me.B_Auditing.Size = New System.Drawing.Size(48, 23)
        Me.B_Auditing.TabIndex = 4
        Me.B_Auditing.Text = "审核"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_Person)
        Me.GroupBox1.Controls.Add(Me.T_mark)
        Me.GroupBox1.Controls.Add(Me.T_No)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 88)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'T_Person
        '
        Me.T_Person.EditValue = ""
        Me.T_Person.Location = New System.Drawing.Point(72, 54)
        Me.T_Person.Name = "T_Person"
        Me.T_Person.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Person.Size = New System.Drawing.Size(100, 21)
        Me.T_Person.TabIndex = 3
        '
        'T_mark
        '
        Me.T_mark.EditValue = ""
        Me.T_mark.Location = New System.Drawing.Point(72, 32)
        Me.T_mark.Name = "T_mark"
        Me.T_mark.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_mark.Size = New System.Drawing.Size(100, 21)
        Me.T_mark.TabIndex = 2
        '
        'T_No
        '
        Me.T_No.EditValue = ""
        Me.T_No.Location = New System.Drawing.Point(72, 10)
        Me.T_No.Name = "T_No"
        Me.T_No.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_No.Properties.ReadOnly = True
        Me.T_No.Size = New System.Drawing.Size(100, 21)
        Me.T_No.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 11)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "审 核 人："
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 11)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "批    示："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 11)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "审核单号："
        '
        'FormAuditing
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(224, 133)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormAuditing"
        Me.Text = "审核"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_Person.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_mark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_No.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
