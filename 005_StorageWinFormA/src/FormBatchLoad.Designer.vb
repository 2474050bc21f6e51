Partial Class FormBatchLoad
    Inherits StorageCommonA.FormCss

    '该调用是 Windows 窗体设计器所必需的。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.B_OrderPathway = New DevExpress.XtraEditors.ButtonEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_GoodsPathway = New DevExpress.XtraEditors.ButtonEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.T_Count = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.b_preview = New DevExpress.XtraEditors.SimpleButton
        Me.B_LoadOrder = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.T_Count1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.b_preview1 = New DevExpress.XtraEditors.SimpleButton
        Me.B_LoadGoods = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.GroupBox1.SuspendLayout()
        CType(Me.B_OrderPathway.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.B_GoodsPathway.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.B_OrderPathway)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 48)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "订单路径"
        '
        'B_OrderPathway
        '
        Me.B_OrderPathway.EditValue = ""
        Me.B_OrderPathway.Location = New System.Drawing.Point(68, 16)
        Me.B_OrderPathway.Name = "B_OrderPathway"
        Me.B_OrderPathway.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_OrderPathway.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_OrderPathway.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_OrderPathway.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_OrderPathway.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_OrderPathway.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_OrderPathway.Size = New System.Drawing.Size(280, 21)
        Me.B_OrderPathway.TabIndex = 34
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "选择文件："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_GoodsPathway)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(356, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(352, 48)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "货物路径"
        '
        'B_GoodsPathway
        '
        Me.B_GoodsPathway.EditValue = ""
        Me.B_GoodsPathway.Location = New System.Drawing.Point(68, 16)
        Me.B_GoodsPathway.Name = "B_GoodsPathway"
        Me.B_GoodsPathway.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_GoodsPathway.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_GoodsPathway.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_GoodsPathway.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_GoodsPathway.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_GoodsPathway.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_GoodsPathway.Size = New System.Drawing.Size(280, 21)
        Me.B_GoodsPathway.TabIndex = 36
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "选择文件："
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.T_Count)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.b_preview)
        Me.GroupBox3.Controls.Add(Me.B_LoadOrder)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 43)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(352, 40)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'T_Count
        '
        Me.T_Count.Location = New System.Drawing.Point(60, 16)
        Me.T_Count.Name = "T_Count"
        Me.T_Count.Size = New System.Drawing.Size(56, 16)
        Me.T_Count.TabIndex = 37
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(4, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "总票数："
        '
        'b_preview
        '
        Me.b_preview.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_preview.Appearance.Options.UseForeColor = True
        Me.b_preview.Location = New System.Drawing.Point(224, 9)
        Me.b_preview.LookAndFeel.SkinName = "Money Twins"
        Me.b_preview.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_preview.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_preview.LookAndFeel.UseWindowsXPTheme = False
        Me.b_preview.Name = "b_preview"
        Me.b_preview.Size = New System.Drawing.Size(56, 23)
        Me.b_preview.TabIndex = 16
        Me.b_preview.Text = "预览"
        '
        'B_LoadOrder
        '
        Me.B_LoadOrder.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_LoadOrder.Appearance.Options.UseForeColor = True
        Me.B_LoadOrder.Location = New System.Drawing.Point(288, 9)
        Me.B_LoadOrder.LookAndFeel.SkinName = "Money Twins"
        Me.B_LoadOrder.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_LoadOrder.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_LoadOrder.LookAndFeel.UseWindowsXPTheme = False
        Me.B_LoadOrder.Name = "B_LoadOrder"
        Me.B_LoadOrder.Size = New System.Drawing.Size(56, 23)
        Me.B_LoadOrder.TabIndex = 15
        Me.B_LoadOrder.Text = "导入"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.T_Count1)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.b_preview1)
        Me.GroupBox4.Controls.Add(Me.B_LoadGoods)
        Me.GroupBox4.Controls.Add(Me.SimpleButton2)
        Me.GroupBox4.Location = New System.Drawing.Point(356, 43)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(352, 40)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        '
        'T_Count1
        '
        Me.T_Count1.Location = New System.Drawing.Point(52, 16)
        Me.T_Count1.Name = "T_Count1"
        Me.T_Count1.Size = New System.Drawing.Size(56, 16)
        Me.T_Count1.TabIndex = 38
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(4, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "总票数："
        '
        'b_preview1
        '
        Me.b_preview1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.b_preview1.Appearance.Options.UseForeColor = True
        Me.b_preview1.Location = New System.Drawing.Point(144, 9)
        Me.b_preview1.LookAndFeel.SkinName = "Money Twins"
        Me.b_preview1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.b_preview1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.b_preview1.LookAndFeel.UseWindowsXPTheme = False
        Me.b_preview1.Name = "b_preview1"
        Me.b_preview1.Size = New System.Drawing.Size(56, 23)
        Me.b_preview1.TabIndex = 17
        Me.b_preview1.Text = "预览"
        '
        'B_LoadGoods
        '
        Me.B_LoadGoods.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_LoadGoods.Appearance.Options.UseForeColor = True
        Me.B_LoadGoods.Location = New System.Drawing.Point(216, 9)
        Me.B_LoadGoods.LookAndFeel.SkinName = "Money Twins"
        Me.B_LoadGoods.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_LoadGoods.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_LoadGoods.LookAndFeel.UseWindowsXPTheme = False
        Me.B_LoadGoods.Name = "B_LoadGoods"
        Me.B_LoadGoods.Size = New System.Drawing.Size(56, 23)
        Me.B_LoadGoods.TabIndex = 16
        Me.B_LoadGoods.Text = "导入"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Location = New System.Drawing.Point(288, 9)
        Me.SimpleButton2.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton2.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(56, 23)
        Me.SimpleButton2.TabIndex = 15
        Me.SimpleButton2.Text = "退出"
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
        Me.DataGrid1.Location = New System.Drawing.Point(4, 84)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(703, 392)
        Me.DataGrid1.TabIndex = 5
        '
        'FormBatchLoad
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(712, 479)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Name = "FormBatchLoad"
        Me.Text = "批量导入"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.B_OrderPathway.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.B_GoodsPathway.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    '窗体重写了 Dispose 以清理组件列表。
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_OrderPathway As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents B_GoodsPathway As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents B_LoadOrder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_LoadGoods As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents b_preview As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b_preview1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents T_Count As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Count1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
