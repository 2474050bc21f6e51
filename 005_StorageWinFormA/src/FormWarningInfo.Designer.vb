Partial Public Class FormWarningInfo
    Inherits StorageCommonA.FormCss

#Region " Windows 窗体设计器生成的代码 "

    '窗体重写 dispose 以清理组件列表。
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents T_billno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents T_OrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_GoodsName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_WarningNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_ClearLog As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents t_Flag As DevExpress.XtraEditors.ComboBoxEdit
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.t_Flag = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.T_GoodsName = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.T_billno = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.T_OrderNo = New DevExpress.XtraEditors.TextEdit
        Me.时间控件 = New System.Windows.Forms.Label
        Me.T_WarningNo = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.B_ClearLog = New DevExpress.XtraEditors.SimpleButton
        Me.B_Delete = New DevExpress.XtraEditors.SimpleButton
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.t_Flag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_WarningNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.t_Flag)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.T_GoodsName)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(3, -4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(725, 38)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        't_Flag
        '
        Me.t_Flag.EditValue = ""
        Me.t_Flag.Location = New System.Drawing.Point(632, 12)
        Me.t_Flag.Name = "t_Flag"
        Me.t_Flag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_Flag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_Flag.Properties.Items.AddRange(New Object() {"", "0/到期未出库", "1/保质期到期", "2/补货异常信息", "3/入库异常", "4/出库异常", "5/入库检验异常", "6/出库检验异常"})
        Me.t_Flag.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_Flag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_Flag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_Flag.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_Flag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.t_Flag.Size = New System.Drawing.Size(88, 21)
        Me.t_Flag.TabIndex = 378
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(570, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 377
        Me.Label2.Text = "异常类型："
        '
        'T_GoodsName
        '
        Me.T_GoodsName.EditValue = ""
        Me.T_GoodsName.Location = New System.Drawing.Point(477, 12)
        Me.T_GoodsName.Name = "T_GoodsName"
        Me.T_GoodsName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsName.Size = New System.Drawing.Size(91, 21)
        Me.T_GoodsName.TabIndex = 375
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(416, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 374
        Me.Label3.Text = "货物名称："
        '
        'T_billno
        '
        Me.T_billno.EditValue = ""
        Me.T_billno.Location = New System.Drawing.Point(197, 8)
        Me.T_billno.Name = "T_billno"
        Me.T_billno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_billno.Properties.ReadOnly = True
        Me.T_billno.Size = New System.Drawing.Size(88, 21)
        Me.T_billno.TabIndex = 365
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(146, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(55, 16)
        Me.Label38.TabIndex = 366
        Me.Label38.Text = "委托号："
        '
        'T_OrderNo
        '
        Me.T_OrderNo.EditValue = ""
        Me.T_OrderNo.Location = New System.Drawing.Point(336, 8)
        Me.T_OrderNo.Name = "T_OrderNo"
        Me.T_OrderNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OrderNo.Size = New System.Drawing.Size(80, 21)
        Me.T_OrderNo.TabIndex = 367
        '
        '时间控件
        '
        Me.时间控件.Location = New System.Drawing.Point(288, 12)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(60, 16)
        Me.时间控件.TabIndex = 368
        Me.时间控件.Text = "订单号："
        '
        'T_WarningNo
        '
        Me.T_WarningNo.EditValue = ""
        Me.T_WarningNo.Location = New System.Drawing.Point(66, 8)
        Me.T_WarningNo.Name = "T_WarningNo"
        Me.T_WarningNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_WarningNo.Size = New System.Drawing.Size(78, 21)
        Me.T_WarningNo.TabIndex = 372
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 371
        Me.Label1.Text = "异常编号："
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
        Me.DataGrid1.Location = New System.Drawing.Point(3, 70)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(725, 356)
        Me.DataGrid1.TabIndex = 373
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.B_ClearLog)
        Me.GroupBox2.Controls.Add(Me.B_Delete)
        Me.GroupBox2.Controls.Add(Me.B_Search)
        Me.GroupBox2.Controls.Add(Me.B_Exit)
        Me.GroupBox2.Controls.Add(Me.B_Clear)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 29)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(725, 40)
        Me.GroupBox2.TabIndex = 374
        Me.GroupBox2.TabStop = False
        '
        'B_ClearLog
        '
        Me.B_ClearLog.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_ClearLog.Appearance.Options.UseForeColor = True
        Me.B_ClearLog.Location = New System.Drawing.Point(320, 11)
        Me.B_ClearLog.LookAndFeel.SkinName = "Money Twins"
        Me.B_ClearLog.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_ClearLog.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_ClearLog.LookAndFeel.UseWindowsXPTheme = False
        Me.B_ClearLog.Name = "B_ClearLog"
        Me.B_ClearLog.Size = New System.Drawing.Size(88, 23)
        Me.B_ClearLog.TabIndex = 383
        Me.B_ClearLog.Text = "清空所有日志"
        '
        'B_Delete
        '
        Me.B_Delete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Delete.Appearance.Options.UseForeColor = True
        Me.B_Delete.Location = New System.Drawing.Point(256, 11)
        Me.B_Delete.LookAndFeel.SkinName = "Money Twins"
        Me.B_Delete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Delete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Delete.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(64, 23)
        Me.B_Delete.TabIndex = 382
        Me.B_Delete.Text = "删除"
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(192, 11)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(64, 23)
        Me.B_Search.TabIndex = 379
        Me.B_Search.Text = "查询"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(472, 11)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(64, 23)
        Me.B_Exit.TabIndex = 381
        Me.B_Exit.Text = "退出"
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(408, 11)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(64, 23)
        Me.B_Clear.TabIndex = 380
        Me.B_Clear.Text = "清除"
        '
        'FormWarningInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(731, 429)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.T_WarningNo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_OrderNo)
        Me.Controls.Add(Me.时间控件)
        Me.Controls.Add(Me.T_billno)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormWarningInfo"
        Me.Text = "警报日志"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.t_Flag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_billno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_WarningNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
