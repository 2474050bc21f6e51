Partial Class FormOutLoad
    Inherits StorageCommonA.FormCss

    'Form 重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents T_total As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents B_pathway As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DG As MyControl.myDataGrid
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents b_clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b_preview As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_upload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents t_BillNo As System.Windows.Forms.Label
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.T_total = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.B_pathway = New DevExpress.XtraEditors.ButtonEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.DG = New MyControl.myDataGrid
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.b_clear = New DevExpress.XtraEditors.SimpleButton
        Me.b_preview = New DevExpress.XtraEditors.SimpleButton
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_delete = New DevExpress.XtraEditors.SimpleButton
        Me.B_upload = New DevExpress.XtraEditors.SimpleButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.t_BillNo = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.B_pathway.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.T_total)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 392)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(360, 48)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        '
        'T_total
        '
        Me.T_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_total.Location = New System.Drawing.Point(144, 16)
        Me.T_total.Name = "T_total"
        Me.T_total.Size = New System.Drawing.Size(96, 21)
        Me.T_total.TabIndex = 32
        Me.T_total.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(88, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "总票数："
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.B_pathway)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 48)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        '
        'B_pathway
        '
        Me.B_pathway.EditValue = ""
        Me.B_pathway.Location = New System.Drawing.Point(72, 16)
        Me.B_pathway.Name = "B_pathway"
        Me.B_pathway.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_pathway.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_pathway.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_pathway.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_pathway.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_pathway.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_pathway.Size = New System.Drawing.Size(280, 21)
        Me.B_pathway.TabIndex = 32
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "选择文件："
        '
        'DG
        '
        Me.DG.AlternatingBackColor = System.Drawing.Color.White
        Me.DG.BackColor = System.Drawing.Color.White
        Me.DG.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DG.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DG.CaptionForeColor = System.Drawing.Color.Black
        Me.DG.DataMember = ""
        Me.DG.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DG.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DG.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG.Location = New System.Drawing.Point(8, 96)
        Me.DG.Name = "DG"
        Me.DG.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DG.ReadOnly = True
        Me.DG.SelectionForeColor = System.Drawing.Color.White
        Me.DG.Size = New System.Drawing.Size(360, 296)
        Me.DG.TabIndex = 22
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.t_BillNo)
        Me.GroupBox3.Controls.Add(Me.b_clear)
        Me.GroupBox3.Controls.Add(Me.b_preview)
        Me.GroupBox3.Controls.Add(Me.B_Exit)
        Me.GroupBox3.Controls.Add(Me.B_delete)
        Me.GroupBox3.Controls.Add(Me.B_upload)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 48)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(360, 45)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        '
        'b_clear
        '
        Me.b_clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_clear.Appearance.Options.UseForeColor = True
        Me.b_clear.Location = New System.Drawing.Point(232, 16)
        Me.b_clear.LookAndFeel.SkinName = "Money Twins"
        Me.b_clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_clear.LookAndFeel.UseWindowsXPTheme = False
        Me.b_clear.Name = "b_clear"
        Me.b_clear.Size = New System.Drawing.Size(56, 23)
        Me.b_clear.TabIndex = 15
        Me.b_clear.Text = "清空"
        '
        'b_preview
        '
        Me.b_preview.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_preview.Appearance.Options.UseForeColor = True
        Me.b_preview.Location = New System.Drawing.Point(8, 16)
        Me.b_preview.LookAndFeel.SkinName = "Money Twins"
        Me.b_preview.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_preview.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_preview.LookAndFeel.UseWindowsXPTheme = False
        Me.b_preview.Name = "b_preview"
        Me.b_preview.Size = New System.Drawing.Size(56, 23)
        Me.b_preview.TabIndex = 14
        Me.b_preview.Text = "预览"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(296, 16)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(56, 23)
        Me.B_Exit.TabIndex = 13
        Me.B_Exit.Text = "退出"
        '
        'B_delete
        '
        Me.B_delete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_delete.Appearance.Options.UseForeColor = True
        Me.B_delete.Location = New System.Drawing.Point(168, 16)
        Me.B_delete.LookAndFeel.SkinName = "Money Twins"
        Me.B_delete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_delete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_delete.LookAndFeel.UseWindowsXPTheme = False
        Me.B_delete.Name = "B_delete"
        Me.B_delete.Size = New System.Drawing.Size(56, 23)
        Me.B_delete.TabIndex = 12
        Me.B_delete.Text = "删除"
        '
        'B_upload
        '
        Me.B_upload.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_upload.Appearance.Options.UseForeColor = True
        Me.B_upload.Location = New System.Drawing.Point(72, 16)
        Me.B_upload.LookAndFeel.SkinName = "Money Twins"
        Me.B_upload.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_upload.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_upload.LookAndFeel.UseWindowsXPTheme = False
        Me.B_upload.Name = "B_upload"
        Me.B_upload.Size = New System.Drawing.Size(88, 23)
        Me.B_upload.TabIndex = 11
        Me.B_upload.Text = "下架出库"
        '
        't_BillNo
        '
        Me.t_BillNo.Location = New System.Drawing.Point(13, 9)
        Me.t_BillNo.Name = "t_BillNo"
        Me.t_BillNo.Size = New System.Drawing.Size(56, 8)
        Me.t_BillNo.TabIndex = 16
        Me.t_BillNo.Visible = False
        '
        'FormOutLoad
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(376, 445)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormOutLoad"
        Me.Text = "出库上传扫描"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.B_pathway.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
