<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSpidGoods
    Inherits StorageCommonA.FormCss

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents T_id As System.Windows.Forms.Label
    Friend WithEvents b_exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents initData As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents spData1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents spData2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents initVol1 As DevExpress.XtraEditors.CalcEdit

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.T_id = New System.Windows.Forms.Label
        Me.b_exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_save = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.spData2 = New DevExpress.XtraEditors.CalcEdit
        Me.spData1 = New DevExpress.XtraEditors.CalcEdit
        Me.initData = New DevExpress.XtraEditors.CalcEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.initVol1 = New DevExpress.XtraEditors.CalcEdit
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.spData2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spData1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.initData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.initVol1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.T_id)
        Me.GroupBox2.Controls.Add(Me.b_exit)
        Me.GroupBox2.Controls.Add(Me.B_save)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 42)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(448, 38)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'T_id
        '
        Me.T_id.Location = New System.Drawing.Point(16, 17)
        Me.T_id.Name = "T_id"
        Me.T_id.Size = New System.Drawing.Size(8, 8)
        Me.T_id.TabIndex = 8
        Me.T_id.Visible = False
        '
        'b_exit
        '
        Me.b_exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_exit.Appearance.Options.UseForeColor = True
        Me.b_exit.Location = New System.Drawing.Point(232, 10)
        Me.b_exit.LookAndFeel.SkinName = "Money Twins"
        Me.b_exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_exit.LookAndFeel.UseWindowsXPTheme = False
        Me.b_exit.Name = "b_exit"
        Me.b_exit.Size = New System.Drawing.Size(80, 23)
        Me.b_exit.TabIndex = 5
        Me.b_exit.Text = "退出"
        '
        'B_save
        '
        Me.B_save.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_save.Appearance.Options.UseForeColor = True
        Me.B_save.Location = New System.Drawing.Point(128, 10)
        Me.B_save.LookAndFeel.SkinName = "Money Twins"
        Me.B_save.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_save.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_save.LookAndFeel.UseWindowsXPTheme = False
        Me.B_save.Name = "B_save"
        Me.B_save.Size = New System.Drawing.Size(80, 23)
        Me.B_save.TabIndex = 4
        Me.B_save.Text = "拆分"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.spData2)
        Me.GroupBox1.Controls.Add(Me.spData1)
        Me.GroupBox1.Controls.Add(Me.initData)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(448, 48)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "拆分货物(一一对应)"
        '
        'spData2
        '
        Me.spData2.Location = New System.Drawing.Point(354, 18)
        Me.spData2.Name = "spData2"
        Me.spData2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.spData2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spData2.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.spData2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.spData2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.spData2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.spData2.Size = New System.Drawing.Size(90, 21)
        Me.spData2.TabIndex = 3
        '
        'spData1
        '
        Me.spData1.Location = New System.Drawing.Point(213, 18)
        Me.spData1.Name = "spData1"
        Me.spData1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.spData1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spData1.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.spData1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.spData1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.spData1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.spData1.Size = New System.Drawing.Size(90, 21)
        Me.spData1.TabIndex = 2
        '
        'initData
        '
        Me.initData.Location = New System.Drawing.Point(68, 18)
        Me.initData.Name = "initData"
        Me.initData.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.initData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.initData.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.initData.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.initData.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.initData.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.initData.Properties.ReadOnly = True
        Me.initData.Size = New System.Drawing.Size(90, 21)
        Me.initData.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(305, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "拆分二："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(163, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "拆分一："
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(6, 22)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 16)
        Me.Label19.TabIndex = 77
        Me.Label19.Text = "原始件数："
        '
        'initVol1
        '
        Me.initVol1.Location = New System.Drawing.Point(212, 62)
        Me.initVol1.Name = "initVol1"
        Me.initVol1.Size = New System.Drawing.Size(90, 23)
        Me.initVol1.TabIndex = 0
        '
        'FormSpidGoods
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(453, 82)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormSpidGoods"
        Me.Text = "拆分货物"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.spData2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spData1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.initData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.initVol1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
