<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Base
    Inherits FormCss

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents T_Content As System.Windows.Forms.TextBox
    Friend WithEvents C_Type As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Refurbish As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Edit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Add As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DG As MyControl.myDataGrid
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.C_Type = New DevExpress.XtraEditors.ComboBoxEdit
        Me.T_Content = New System.Windows.Forms.TextBox
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DG = New MyControl.myDataGrid
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Delete = New DevExpress.XtraEditors.SimpleButton
        Me.B_Refurbish = New DevExpress.XtraEditors.SimpleButton
        Me.B_Edit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Add = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.C_Type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.C_Type)
        Me.GroupBox1.Controls.Add(Me.T_Content)
        Me.GroupBox1.Controls.Add(Me.B_Search)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 48)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'C_Type
        '
        Me.C_Type.EditValue = ""
        Me.C_Type.Location = New System.Drawing.Point(72, 16)
        Me.C_Type.Name = "C_Type"
        Me.C_Type.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.C_Type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C_Type.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.C_Type.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.C_Type.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C_Type.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.C_Type.Size = New System.Drawing.Size(104, 21)
        Me.C_Type.TabIndex = 13
        '
        'T_Content
        '
        Me.T_Content.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Content.Location = New System.Drawing.Point(248, 16)
        Me.T_Content.Name = "T_Content"
        Me.T_Content.TabIndex = 10
        Me.T_Content.Text = ""
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(360, 16)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(48, 23)
        Me.B_Search.TabIndex = 4
        Me.B_Search.Text = "查询"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(184, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "查询内容："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "查询类别："
        '
        'DG
        '
        Me.DG.AlternatingBackColor = System.Drawing.Color.White
        Me.DG.BackColor = System.Drawing.Color.White
        Me.DG.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DG.CaptionBackColor = System.Drawing.Color.LightBlue
        Me.DG.CaptionForeColor = System.Drawing.Color.Transparent
        Me.DG.CaptionVisible = False
        Me.DG.DataMember = ""
        Me.DG.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DG.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DG.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG.Location = New System.Drawing.Point(0, 48)
        Me.DG.Name = "DG"
        Me.DG.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DG.ReadOnly = True
        Me.DG.SelectionForeColor = System.Drawing.Color.White
        Me.DG.Size = New System.Drawing.Size(416, 376)
        Me.DG.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Delete)
        Me.GroupBox2.Controls.Add(Me.B_Refurbish)
        Me.GroupBox2.Controls.Add(Me.B_Edit)
        Me.GroupBox2.Controls.Add(Me.B_Add)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 424)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(416, 48)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(328, 16)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(56, 23)
        Me.B_Exit.TabIndex = 10
        Me.B_Exit.Text = "退出"
        '
        'B_Delete
        '
        Me.B_Delete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Delete.Appearance.Options.UseForeColor = True
        Me.B_Delete.Location = New System.Drawing.Point(256, 16)
        Me.B_Delete.LookAndFeel.SkinName = "Money Twins"
        Me.B_Delete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Delete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Delete.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(56, 23)
        Me.B_Delete.TabIndex = 9
        Me.B_Delete.Text = "删除"
        '
        'B_Refurbish
        '
        Me.B_Refurbish.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Refurbish.Appearance.Options.UseForeColor = True
        Me.B_Refurbish.Location = New System.Drawing.Point(184, 16)
        Me.B_Refurbish.LookAndFeel.SkinName = "Money Twins"
        Me.B_Refurbish.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Refurbish.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Refurbish.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Refurbish.Name = "B_Refurbish"
        Me.B_Refurbish.Size = New System.Drawing.Size(56, 23)
        Me.B_Refurbish.TabIndex = 8
        Me.B_Refurbish.Text = "刷新"
        '
        'B_Edit
        '
        Me.B_Edit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Edit.Appearance.Options.UseForeColor = True
        Me.B_Edit.Location = New System.Drawing.Point(112, 16)
        Me.B_Edit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Edit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Edit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Edit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Edit.Name = "B_Edit"
        Me.B_Edit.Size = New System.Drawing.Size(56, 23)
        Me.B_Edit.TabIndex = 7
        Me.B_Edit.Text = "修改"
        '
        'B_Add
        '
        Me.B_Add.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Add.Appearance.Options.UseForeColor = True
        Me.B_Add.Location = New System.Drawing.Point(40, 16)
        Me.B_Add.LookAndFeel.SkinName = "Money Twins"
        Me.B_Add.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Add.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Add.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(56, 23)
        Me.B_Add.TabIndex = 6
        Me.B_Add.Text = "新增"
        '
        'Base
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(416, 470)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Base"
        Me.Text = "Base"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.C_Type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
