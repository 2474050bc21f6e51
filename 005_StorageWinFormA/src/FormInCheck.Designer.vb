Partial Class FormInCheck
    Inherits StorageCommonA.FormCss

    'Form 重写 Dispose，以清理组件列表。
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
    Friend WithEvents B_SearchOrder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_SelectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_AllReadyIn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents B_Check As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_CancelCheck As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_ReShow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.B_AllReadyIn = New DevExpress.XtraEditors.SimpleButton
        Me.B_SearchOrder = New DevExpress.XtraEditors.SimpleButton
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_SelectAll = New DevExpress.XtraEditors.SimpleButton
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_ReShow = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.B_CancelCheck = New DevExpress.XtraEditors.SimpleButton
        Me.B_Check = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGrid1
        '
        Me.DataGrid1.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGrid1.BackColor = System.Drawing.Color.White
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGrid1.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid1.CaptionText = "货物信息"
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(4, 41)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(700, 404)
        Me.DataGrid1.TabIndex = 33
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox1.Controls.Add(Me.B_Clear)
        Me.GroupBox1.Controls.Add(Me.SimpleButton2)
        Me.GroupBox1.Controls.Add(Me.B_AllReadyIn)
        Me.GroupBox1.Controls.Add(Me.B_SearchOrder)
        Me.GroupBox1.Controls.Add(Me.B_Exit)
        Me.GroupBox1.Controls.Add(Me.B_SelectAll)
        Me.GroupBox1.Controls.Add(Me.B_Search)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(764, 41)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(376, 12)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(64, 25)
        Me.B_Clear.TabIndex = 196
        Me.B_Clear.Text = "清空"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Location = New System.Drawing.Point(284, 12)
        Me.SimpleButton2.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton2.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(88, 25)
        Me.SimpleButton2.TabIndex = 195
        Me.SimpleButton2.Text = "移除所选货物"
        '
        'B_AllReadyIn
        '
        Me.B_AllReadyIn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_AllReadyIn.Appearance.Options.UseForeColor = True
        Me.B_AllReadyIn.Location = New System.Drawing.Point(176, 12)
        Me.B_AllReadyIn.LookAndFeel.SkinName = "Money Twins"
        Me.B_AllReadyIn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_AllReadyIn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_AllReadyIn.LookAndFeel.UseWindowsXPTheme = False
        Me.B_AllReadyIn.Name = "B_AllReadyIn"
        Me.B_AllReadyIn.Size = New System.Drawing.Size(104, 25)
        Me.B_AllReadyIn.TabIndex = 187
        Me.B_AllReadyIn.Text = "所有待操作货物"
        '
        'B_SearchOrder
        '
        Me.B_SearchOrder.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_SearchOrder.Appearance.Options.UseForeColor = True
        Me.B_SearchOrder.Location = New System.Drawing.Point(8, 12)
        Me.B_SearchOrder.LookAndFeel.SkinName = "Money Twins"
        Me.B_SearchOrder.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_SearchOrder.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_SearchOrder.LookAndFeel.UseWindowsXPTheme = False
        Me.B_SearchOrder.Name = "B_SearchOrder"
        Me.B_SearchOrder.Size = New System.Drawing.Size(80, 25)
        Me.B_SearchOrder.TabIndex = 185
        Me.B_SearchOrder.Text = "待操作订单"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(504, 12)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(56, 25)
        Me.B_Exit.TabIndex = 193
        Me.B_Exit.Text = "退出"
        '
        'B_SelectAll
        '
        Me.B_SelectAll.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_SelectAll.Appearance.Options.UseForeColor = True
        Me.B_SelectAll.Location = New System.Drawing.Point(444, 12)
        Me.B_SelectAll.LookAndFeel.SkinName = "Money Twins"
        Me.B_SelectAll.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_SelectAll.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_SelectAll.LookAndFeel.UseWindowsXPTheme = False
        Me.B_SelectAll.Name = "B_SelectAll"
        Me.B_SelectAll.Size = New System.Drawing.Size(56, 25)
        Me.B_SelectAll.TabIndex = 192
        Me.B_SelectAll.Text = "全选"
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(92, 12)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(80, 25)
        Me.B_Search.TabIndex = 186
        Me.B_Search.Text = "待检验货物"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_ReShow)
        Me.GroupBox2.Controls.Add(Me.SimpleButton1)
        Me.GroupBox2.Controls.Add(Me.B_CancelCheck)
        Me.GroupBox2.Controls.Add(Me.B_Check)
        Me.GroupBox2.Location = New System.Drawing.Point(704, 35)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(64, 410)
        Me.GroupBox2.TabIndex = 185
        Me.GroupBox2.TabStop = False
        '
        'B_ReShow
        '
        Me.B_ReShow.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_ReShow.Appearance.Options.UseForeColor = True
        Me.B_ReShow.Location = New System.Drawing.Point(0, 304)
        Me.B_ReShow.LookAndFeel.SkinName = "Money Twins"
        Me.B_ReShow.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_ReShow.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_ReShow.LookAndFeel.UseWindowsXPTheme = False
        Me.B_ReShow.Name = "B_ReShow"
        Me.B_ReShow.Size = New System.Drawing.Size(64, 25)
        Me.B_ReShow.TabIndex = 192
        Me.B_ReShow.Text = "刷新"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(0, 272)
        Me.SimpleButton1.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(64, 25)
        Me.SimpleButton1.TabIndex = 191
        Me.SimpleButton1.Text = "拆分"
        '
        'B_CancelCheck
        '
        Me.B_CancelCheck.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_CancelCheck.Appearance.Options.UseForeColor = True
        Me.B_CancelCheck.Location = New System.Drawing.Point(0, 240)
        Me.B_CancelCheck.LookAndFeel.SkinName = "Money Twins"
        Me.B_CancelCheck.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_CancelCheck.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_CancelCheck.LookAndFeel.UseWindowsXPTheme = False
        Me.B_CancelCheck.Name = "B_CancelCheck"
        Me.B_CancelCheck.Size = New System.Drawing.Size(64, 25)
        Me.B_CancelCheck.TabIndex = 190
        Me.B_CancelCheck.Text = "取消验货"
        '
        'B_Check
        '
        Me.B_Check.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Check.Appearance.Options.UseForeColor = True
        Me.B_Check.Location = New System.Drawing.Point(0, 208)
        Me.B_Check.LookAndFeel.SkinName = "Money Twins"
        Me.B_Check.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Check.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Check.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Check.Name = "B_Check"
        Me.B_Check.Size = New System.Drawing.Size(64, 25)
        Me.B_Check.TabIndex = 189
        Me.B_Check.Text = "验货"
        '
        'FormInCheck
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(768, 447)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DataGrid1)
        Me.Name = "FormInCheck"
        Me.Text = "入库检验"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
