Imports System.ComponentModel
Imports DevExpress.XtraEditors
Partial Class FormOutAttemper
    Inherits StorageCommonA.FormCss

    '窗体重写 dispose 以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意：以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid3 As MyControl.myDataGrid
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents T_Amount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents T_weight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents T_vol As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents B_UpLoad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_PrintSort As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_CreatSort As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_SelectIn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents T_Amount1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_weight1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_vol1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_OrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents 时间控件 As System.Windows.Forms.Label
    Friend WithEvents B_Search1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid2 As MyControl.myDataGrid
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents B_Clear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_SearchGoods As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents T_SortNo As System.Windows.Forms.Label
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_ReShow As DevExpress.XtraEditors.SimpleButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.B_Search1 = New DevExpress.XtraEditors.SimpleButton
        Me.T_OrderNo = New DevExpress.XtraEditors.TextEdit
        Me.时间控件 = New System.Windows.Forms.Label
        Me.B_PrintSort = New DevExpress.XtraEditors.SimpleButton
        Me.B_CreatSort = New DevExpress.XtraEditors.SimpleButton
        Me.B_UpLoad = New DevExpress.XtraEditors.SimpleButton
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton
        Me.DataGrid3 = New MyControl.myDataGrid
        Me.DataGrid2 = New MyControl.myDataGrid
        Me.DataGrid1 = New MyControl.myDataGrid
        Me.B_SelectIn = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.T_Amount1 = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.T_weight1 = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.T_vol1 = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.T_Amount = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.T_weight = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.T_vol = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.B_Cancel = New DevExpress.XtraEditors.SimpleButton
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.B_Clear = New DevExpress.XtraEditors.SimpleButton
        Me.B_SearchGoods = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.T_SortNo = New System.Windows.Forms.Label
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.B_ReShow = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.T_Amount1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_weight1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_vol1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_weight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_vol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.B_Search1)
        Me.GroupBox1.Controls.Add(Me.T_OrderNo)
        Me.GroupBox1.Controls.Add(Me.时间控件)
        Me.GroupBox1.Controls.Add(Me.B_PrintSort)
        Me.GroupBox1.Controls.Add(Me.B_CreatSort)
        Me.GroupBox1.Controls.Add(Me.B_UpLoad)
        Me.GroupBox1.Controls.Add(Me.B_Search)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(776, 36)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        '
        'B_Search1
        '
        Me.B_Search1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search1.Appearance.Options.UseForeColor = True
        Me.B_Search1.Location = New System.Drawing.Point(141, 8)
        Me.B_Search1.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search1.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search1.Name = "B_Search1"
        Me.B_Search1.Size = New System.Drawing.Size(60, 25)
        Me.B_Search1.TabIndex = 183
        Me.B_Search1.Text = "查询"
        '
        'T_OrderNo
        '
        Me.T_OrderNo.EditValue = ""
        Me.T_OrderNo.Location = New System.Drawing.Point(53, 10)
        Me.T_OrderNo.Name = "T_OrderNo"
        Me.T_OrderNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OrderNo.Size = New System.Drawing.Size(88, 21)
        Me.T_OrderNo.TabIndex = 181
        '
        '时间控件
        '
        Me.时间控件.BackColor = System.Drawing.Color.LightSteelBlue
        Me.时间控件.Location = New System.Drawing.Point(5, 14)
        Me.时间控件.Name = "时间控件"
        Me.时间控件.Size = New System.Drawing.Size(56, 16)
        Me.时间控件.TabIndex = 182
        Me.时间控件.Text = "订单号："
        '
        'B_PrintSort
        '
        Me.B_PrintSort.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_PrintSort.Appearance.Options.UseForeColor = True
        Me.B_PrintSort.Location = New System.Drawing.Point(602, 8)
        Me.B_PrintSort.LookAndFeel.SkinName = "Money Twins"
        Me.B_PrintSort.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_PrintSort.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_PrintSort.LookAndFeel.UseWindowsXPTheme = False
        Me.B_PrintSort.Name = "B_PrintSort"
        Me.B_PrintSort.Size = New System.Drawing.Size(96, 25)
        Me.B_PrintSort.TabIndex = 189
        Me.B_PrintSort.Text = "打印拣货单"
        '
        'B_CreatSort
        '
        Me.B_CreatSort.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_CreatSort.Appearance.Options.UseForeColor = True
        Me.B_CreatSort.Location = New System.Drawing.Point(508, 8)
        Me.B_CreatSort.LookAndFeel.SkinName = "Money Twins"
        Me.B_CreatSort.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_CreatSort.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_CreatSort.LookAndFeel.UseWindowsXPTheme = False
        Me.B_CreatSort.Name = "B_CreatSort"
        Me.B_CreatSort.Size = New System.Drawing.Size(96, 25)
        Me.B_CreatSort.TabIndex = 188
        Me.B_CreatSort.Text = "生成拣货单"
        '
        'B_UpLoad
        '
        Me.B_UpLoad.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_UpLoad.Appearance.Options.UseForeColor = True
        Me.B_UpLoad.Location = New System.Drawing.Point(406, 8)
        Me.B_UpLoad.LookAndFeel.SkinName = "Money Twins"
        Me.B_UpLoad.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_UpLoad.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_UpLoad.LookAndFeel.UseWindowsXPTheme = False
        Me.B_UpLoad.Name = "B_UpLoad"
        Me.B_UpLoad.Size = New System.Drawing.Size(104, 25)
        Me.B_UpLoad.TabIndex = 185
        Me.B_UpLoad.Text = "导入出库申请单"
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(200, 8)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(104, 25)
        Me.B_Search.TabIndex = 184
        Me.B_Search.Text = "待出库操作订单"
        '
        'DataGrid3
        '
        Me.DataGrid3.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGrid3.BackColor = System.Drawing.Color.White
        Me.DataGrid3.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGrid3.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid3.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid3.CaptionText = "待拣货物(拣货单号：       )"
        Me.DataGrid3.DataMember = ""
        Me.DataGrid3.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid3.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid3.Location = New System.Drawing.Point(436, 38)
        Me.DataGrid3.Name = "DataGrid3"
        Me.DataGrid3.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid3.ReadOnly = True
        Me.DataGrid3.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid3.Size = New System.Drawing.Size(344, 402)
        Me.DataGrid3.TabIndex = 24
        '
        'DataGrid2
        '
        Me.DataGrid2.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGrid2.BackColor = System.Drawing.Color.White
        Me.DataGrid2.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGrid2.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid2.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid2.CaptionText = "货物信息(全选    )"
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid2.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(4, 208)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid2.ReadOnly = True
        Me.DataGrid2.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid2.Size = New System.Drawing.Size(368, 232)
        Me.DataGrid2.TabIndex = 22
        '
        'DataGrid1
        '
        Me.DataGrid1.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGrid1.BackColor = System.Drawing.Color.White
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGrid1.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid1.CaptionText = "待出库订单"
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(4, 38)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(368, 170)
        Me.DataGrid1.TabIndex = 21
        '
        'B_SelectIn
        '
        Me.B_SelectIn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_SelectIn.Appearance.Options.UseForeColor = True
        Me.B_SelectIn.Location = New System.Drawing.Point(374, 216)
        Me.B_SelectIn.LookAndFeel.SkinName = "Money Twins"
        Me.B_SelectIn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_SelectIn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_SelectIn.LookAndFeel.UseWindowsXPTheme = False
        Me.B_SelectIn.Name = "B_SelectIn"
        Me.B_SelectIn.Size = New System.Drawing.Size(60, 25)
        Me.B_SelectIn.TabIndex = 186
        Me.B_SelectIn.Text = "调度>>"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.T_Amount1)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.T_weight1)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.T_vol1)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Location = New System.Drawing.Point(436, 440)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(344, 48)
        Me.GroupBox5.TabIndex = 27
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "待拣货物信息汇总"
        '
        'T_Amount1
        '
        Me.T_Amount1.EditValue = "0"
        Me.T_Amount1.Location = New System.Drawing.Point(64, 16)
        Me.T_Amount1.Name = "T_Amount1"
        Me.T_Amount1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Amount1.Size = New System.Drawing.Size(48, 21)
        Me.T_Amount1.TabIndex = 247
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 248
        Me.Label1.Text = "总件数："
        '
        'T_weight1
        '
        Me.T_weight1.EditValue = "0"
        Me.T_weight1.Location = New System.Drawing.Point(288, 16)
        Me.T_weight1.Name = "T_weight1"
        Me.T_weight1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_weight1.Size = New System.Drawing.Size(48, 21)
        Me.T_weight1.TabIndex = 245
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(240, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 246
        Me.Label2.Text = "总重量："
        '
        'T_vol1
        '
        Me.T_vol1.EditValue = "0"
        Me.T_vol1.Location = New System.Drawing.Point(184, 16)
        Me.T_vol1.Name = "T_vol1"
        Me.T_vol1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_vol1.Size = New System.Drawing.Size(48, 21)
        Me.T_vol1.TabIndex = 243
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(136, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 244
        Me.Label3.Text = "总体积："
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.T_Amount)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.T_weight)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.T_vol)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 440)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(368, 48)
        Me.GroupBox4.TabIndex = 26
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "货物信息汇总"
        '
        'T_Amount
        '
        Me.T_Amount.EditValue = "0"
        Me.T_Amount.Location = New System.Drawing.Point(80, 16)
        Me.T_Amount.Name = "T_Amount"
        Me.T_Amount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Amount.Size = New System.Drawing.Size(48, 21)
        Me.T_Amount.TabIndex = 241
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(24, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 242
        Me.Label6.Text = "总件数："
        '
        'T_weight
        '
        Me.T_weight.EditValue = "0"
        Me.T_weight.Location = New System.Drawing.Point(296, 16)
        Me.T_weight.Name = "T_weight"
        Me.T_weight.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_weight.Size = New System.Drawing.Size(48, 21)
        Me.T_weight.TabIndex = 238
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(248, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 240
        Me.Label7.Text = "总重量："
        '
        'T_vol
        '
        Me.T_vol.EditValue = "0"
        Me.T_vol.Location = New System.Drawing.Point(192, 16)
        Me.T_vol.Name = "T_vol"
        Me.T_vol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_vol.Size = New System.Drawing.Size(48, 21)
        Me.T_vol.TabIndex = 231
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(136, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 16)
        Me.Label9.TabIndex = 232
        Me.Label9.Text = "总体积："
        '
        'B_Cancel
        '
        Me.B_Cancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Cancel.Appearance.Options.UseForeColor = True
        Me.B_Cancel.Location = New System.Drawing.Point(374, 248)
        Me.B_Cancel.LookAndFeel.SkinName = "Money Twins"
        Me.B_Cancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Cancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Cancel.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Cancel.Name = "B_Cancel"
        Me.B_Cancel.Size = New System.Drawing.Size(60, 25)
        Me.B_Cancel.TabIndex = 187
        Me.B_Cancel.Text = "<<取消"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(100, 212)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox1.TabIndex = 30
        Me.CheckBox1.Text = "CheckBox1"
        '
        'B_Clear
        '
        Me.B_Clear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Clear.Appearance.Options.UseForeColor = True
        Me.B_Clear.Location = New System.Drawing.Point(700, 8)
        Me.B_Clear.LookAndFeel.SkinName = "Money Twins"
        Me.B_Clear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Clear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Clear.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(64, 25)
        Me.B_Clear.TabIndex = 188
        Me.B_Clear.Text = "清空"
        '
        'B_SearchGoods
        '
        Me.B_SearchGoods.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_SearchGoods.Appearance.Options.UseForeColor = True
        Me.B_SearchGoods.Location = New System.Drawing.Point(307, 8)
        Me.B_SearchGoods.LookAndFeel.SkinName = "Money Twins"
        Me.B_SearchGoods.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_SearchGoods.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_SearchGoods.LookAndFeel.UseWindowsXPTheme = False
        Me.B_SearchGoods.Name = "B_SearchGoods"
        Me.B_SearchGoods.Size = New System.Drawing.Size(104, 25)
        Me.B_SearchGoods.TabIndex = 189
        Me.B_SearchGoods.Text = "待检验操作货物"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(374, 280)
        Me.SimpleButton1.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(60, 25)
        Me.SimpleButton1.TabIndex = 191
        Me.SimpleButton1.Text = "拆  分"
        '
        'T_SortNo
        '
        Me.T_SortNo.Location = New System.Drawing.Point(566, 41)
        Me.T_SortNo.Name = "T_SortNo"
        Me.T_SortNo.Size = New System.Drawing.Size(40, 16)
        Me.T_SortNo.TabIndex = 192
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(374, 343)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(60, 25)
        Me.B_Exit.TabIndex = 193
        Me.B_Exit.Text = "退  出"
        '
        'B_ReShow
        '
        Me.B_ReShow.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_ReShow.Appearance.Options.UseForeColor = True
        Me.B_ReShow.Location = New System.Drawing.Point(374, 311)
        Me.B_ReShow.LookAndFeel.SkinName = "Money Twins"
        Me.B_ReShow.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_ReShow.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_ReShow.LookAndFeel.UseWindowsXPTheme = False
        Me.B_ReShow.Name = "B_ReShow"
        Me.B_ReShow.Size = New System.Drawing.Size(60, 25)
        Me.B_ReShow.TabIndex = 194
        Me.B_ReShow.Text = "刷  新"
        '
        'FormOutAttemper
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(782, 493)
        Me.Controls.Add(Me.B_ReShow)
        Me.Controls.Add(Me.B_Exit)
        Me.Controls.Add(Me.T_SortNo)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.B_SearchGoods)
        Me.Controls.Add(Me.B_Clear)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.B_Cancel)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.B_SelectIn)
        Me.Controls.Add(Me.DataGrid3)
        Me.Controls.Add(Me.DataGrid2)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormOutAttemper"
        Me.Text = "出库调度"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.T_Amount1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_weight1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_vol1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_weight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_vol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
