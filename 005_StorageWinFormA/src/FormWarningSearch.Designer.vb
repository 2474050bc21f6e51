Partial Public Class FormWarningSearch
    Inherits StorageCommonA.FormCss

    '窗体重写 Dispose 以清理组件列表。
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
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents T_SelectDate As DevExpress.XtraEditors.DateEdit
    <System.Diagnostics.DebuggerStepThrough()> _
       Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.T_SelectDate = New DevExpress.XtraEditors.DateEdit
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_SelectDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_SelectDate)
        Me.GroupBox1.Controls.Add(Me.B_Exit)
        Me.GroupBox1.Controls.Add(Me.B_Clear)
        Me.GroupBox1.Controls.Add(Me.B_Search)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Location = New System.Drawing.Point(2, -3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(534, 39)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'T_SelectDate
        '
        Me.T_SelectDate.EditValue = ""
        Me.T_SelectDate.Location = New System.Drawing.Point(116, 11)
        Me.T_SelectDate.Name = "T_SelectDate"
        Me.T_SelectDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_SelectDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.T_SelectDate.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_SelectDate.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_SelectDate.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_SelectDate.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_SelectDate.Size = New System.Drawing.Size(84, 21)
        Me.T_SelectDate.TabIndex = 362
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(464, 10)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(64, 23)
        Me.B_Exit.TabIndex = 361
        Me.B_Exit.Text = "退出"
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(400, 10)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(64, 23)
        Me.B_Clear.TabIndex = 360
        Me.B_Clear.Text = "清除"
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(336, 10)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(64, 23)
        Me.B_Search.TabIndex = 359
        Me.B_Search.Text = "查询"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(8, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 16)
        Me.Label14.TabIndex = 358
        Me.Label14.Text = "在该日期内将失效："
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
        Me.DataGrid1.Location = New System.Drawing.Point(2, 39)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(533, 345)
        Me.DataGrid1.TabIndex = 4
        '
        'FormWarningSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(536, 389)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormWarningSearch"
        Me.Text = "有效期预警"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_SelectDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
