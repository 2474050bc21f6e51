<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInAttemper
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Search As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid1 As MyControl.myDataGrid
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Choose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid2 As MyControl.myDataGrid
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents T_Amount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents T_weight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents T_vol As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_AllInBill As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Attemper As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid3 As MyControl.myDataGrid
    Friend WithEvents B_ClearList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_All As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid4 As MyControl.myDataGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Amount1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_weight1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_vol1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B_Print As DevExpress.XtraEditors.SimpleButton

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.B_AllInBill = New DevExpress.XtraEditors.SimpleButton()
        Me.B_Search = New DevExpress.XtraEditors.SimpleButton()
        Me.B_Exit = New DevExpress.XtraEditors.SimpleButton()
        Me.DataGrid1 = New MyControl.myDataGrid()
        Me.DataGrid3 = New MyControl.myDataGrid()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.B_ClearList = New DevExpress.XtraEditors.SimpleButton()
        Me.B_Delete = New DevExpress.XtraEditors.SimpleButton()
        Me.B_All = New DevExpress.XtraEditors.SimpleButton()
        Me.B_Choose = New DevExpress.XtraEditors.SimpleButton()
        Me.DataGrid2 = New MyControl.myDataGrid()
        Me.DataGrid4 = New MyControl.myDataGrid()
        Me.B_Attemper = New DevExpress.XtraEditors.SimpleButton()
        Me.B_Cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.T_Amount = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_weight = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_vol = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.T_Amount1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_weight1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_vol1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.B_Print = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_weight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_vol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.T_Amount1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_weight1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_vol1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SimpleButton2)
        Me.GroupBox1.Controls.Add(Me.SimpleButton1)
        Me.GroupBox1.Controls.Add(Me.B_AllInBill)
        Me.GroupBox1.Controls.Add(Me.B_Search)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(376, 48)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Location = New System.Drawing.Point(280, 12)
        Me.SimpleButton2.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton2.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(88, 25)
        Me.SimpleButton2.TabIndex = 4
        Me.SimpleButton2.Text = "清空订单列表"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(192, 12)
        Me.SimpleButton1.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(88, 25)
        Me.SimpleButton1.TabIndex = 3
        Me.SimpleButton1.Text = "移除所选订单"
        '
        'B_AllInBill
        '
        Me.B_AllInBill.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_AllInBill.Appearance.Options.UseForeColor = True
        Me.B_AllInBill.Location = New System.Drawing.Point(88, 12)
        Me.B_AllInBill.LookAndFeel.SkinName = "Money Twins"
        Me.B_AllInBill.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_AllInBill.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_AllInBill.LookAndFeel.UseWindowsXPTheme = False
        Me.B_AllInBill.Name = "B_AllInBill"
        Me.B_AllInBill.Size = New System.Drawing.Size(104, 25)
        Me.B_AllInBill.TabIndex = 2
        Me.B_AllInBill.Text = "所有待操作订单"
        '
        'B_Search
        '
        Me.B_Search.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Search.Appearance.Options.UseForeColor = True
        Me.B_Search.Location = New System.Drawing.Point(0, 12)
        Me.B_Search.LookAndFeel.SkinName = "Money Twins"
        Me.B_Search.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Search.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Search.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(88, 25)
        Me.B_Search.TabIndex = 1
        Me.B_Search.Text = "待操作订单"
        '
        'B_Exit
        '
        Me.B_Exit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Exit.Appearance.Options.UseForeColor = True
        Me.B_Exit.Location = New System.Drawing.Point(384, 370)
        Me.B_Exit.LookAndFeel.SkinName = "Money Twins"
        Me.B_Exit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Exit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Exit.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Exit.Name = "B_Exit"
        Me.B_Exit.Size = New System.Drawing.Size(52, 25)
        Me.B_Exit.TabIndex = 11
        Me.B_Exit.Text = "退出"
        '
        'DataGrid1
        '
        Me.DataGrid1.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGrid1.BackColor = System.Drawing.Color.White
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGrid1.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid1.CaptionText = "待入库订单"
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(8, 48)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(376, 160)
        Me.DataGrid1.TabIndex = 4
        '
        'DataGrid3
        '
        Me.DataGrid3.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGrid3.BackColor = System.Drawing.Color.White
        Me.DataGrid3.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGrid3.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid3.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid3.CaptionText = "货物信息(全选    )"
        Me.DataGrid3.DataMember = ""
        Me.DataGrid3.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid3.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid3.Location = New System.Drawing.Point(8, 216)
        Me.DataGrid3.Name = "DataGrid3"
        Me.DataGrid3.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid3.ReadOnly = True
        Me.DataGrid3.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid3.Size = New System.Drawing.Size(376, 224)
        Me.DataGrid3.TabIndex = 17
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.B_ClearList)
        Me.GroupBox3.Controls.Add(Me.B_Delete)
        Me.GroupBox3.Controls.Add(Me.B_All)
        Me.GroupBox3.Controls.Add(Me.B_Choose)
        Me.GroupBox3.Location = New System.Drawing.Point(436, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(348, 48)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        '
        'B_ClearList
        '
        Me.B_ClearList.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_ClearList.Appearance.Options.UseForeColor = True
        Me.B_ClearList.Location = New System.Drawing.Point(248, 12)
        Me.B_ClearList.LookAndFeel.SkinName = "Money Twins"
        Me.B_ClearList.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_ClearList.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_ClearList.LookAndFeel.UseWindowsXPTheme = False
        Me.B_ClearList.Name = "B_ClearList"
        Me.B_ClearList.Size = New System.Drawing.Size(88, 25)
        Me.B_ClearList.TabIndex = 8
        Me.B_ClearList.Text = "清空库位列表"
        '
        'B_Delete
        '
        Me.B_Delete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Delete.Appearance.Options.UseForeColor = True
        Me.B_Delete.Location = New System.Drawing.Point(152, 12)
        Me.B_Delete.LookAndFeel.SkinName = "Money Twins"
        Me.B_Delete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Delete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Delete.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(88, 25)
        Me.B_Delete.TabIndex = 7
        Me.B_Delete.Text = "移除所选库位"
        '
        'B_All
        '
        Me.B_All.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_All.Appearance.Options.UseForeColor = True
        Me.B_All.Location = New System.Drawing.Point(80, 12)
        Me.B_All.LookAndFeel.SkinName = "Money Twins"
        Me.B_All.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_All.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_All.LookAndFeel.UseWindowsXPTheme = False
        Me.B_All.Name = "B_All"
        Me.B_All.Size = New System.Drawing.Size(64, 25)
        Me.B_All.TabIndex = 6
        Me.B_All.Text = "所有库位"
        '
        'B_Choose
        '
        Me.B_Choose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Choose.Appearance.Options.UseForeColor = True
        Me.B_Choose.Location = New System.Drawing.Point(8, 12)
        Me.B_Choose.LookAndFeel.SkinName = "Money Twins"
        Me.B_Choose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Choose.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Choose.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Choose.Name = "B_Choose"
        Me.B_Choose.Size = New System.Drawing.Size(64, 25)
        Me.B_Choose.TabIndex = 5
        Me.B_Choose.Text = "库位选择"
        '
        'DataGrid2
        '
        Me.DataGrid2.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGrid2.BackColor = System.Drawing.Color.White
        Me.DataGrid2.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGrid2.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid2.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid2.CaptionText = "库位"
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid2.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(436, 48)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid2.ReadOnly = True
        Me.DataGrid2.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid2.Size = New System.Drawing.Size(348, 160)
        Me.DataGrid2.TabIndex = 19
        '
        'DataGrid4
        '
        Me.DataGrid4.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGrid4.BackColor = System.Drawing.Color.White
        Me.DataGrid4.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGrid4.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid4.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid4.CaptionText = "已调度货物(全选    )"
        Me.DataGrid4.DataMember = ""
        Me.DataGrid4.GridLineColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid4.HeaderBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid4.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid4.Location = New System.Drawing.Point(436, 216)
        Me.DataGrid4.Name = "DataGrid4"
        Me.DataGrid4.ParentRowsBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid4.ReadOnly = True
        Me.DataGrid4.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid4.Size = New System.Drawing.Size(348, 224)
        Me.DataGrid4.TabIndex = 20
        '
        'B_Attemper
        '
        Me.B_Attemper.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Attemper.Appearance.Options.UseForeColor = True
        Me.B_Attemper.Location = New System.Drawing.Point(384, 264)
        Me.B_Attemper.LookAndFeel.SkinName = "Money Twins"
        Me.B_Attemper.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Attemper.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Attemper.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Attemper.Name = "B_Attemper"
        Me.B_Attemper.Size = New System.Drawing.Size(52, 25)
        Me.B_Attemper.TabIndex = 9
        Me.B_Attemper.Text = "调度>"
        '
        'B_Cancel
        '
        Me.B_Cancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Cancel.Appearance.Options.UseForeColor = True
        Me.B_Cancel.Location = New System.Drawing.Point(384, 302)
        Me.B_Cancel.LookAndFeel.SkinName = "Money Twins"
        Me.B_Cancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Cancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Cancel.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Cancel.Name = "B_Cancel"
        Me.B_Cancel.Size = New System.Drawing.Size(52, 25)
        Me.B_Cancel.TabIndex = 10
        Me.B_Cancel.Text = "取消<"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.T_Amount)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.T_weight)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.T_vol)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 440)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(368, 48)
        Me.GroupBox4.TabIndex = 24
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "货物信息汇总"
        '
        'T_Amount
        '
        Me.T_Amount.EditValue = ""
        Me.T_Amount.Location = New System.Drawing.Point(56, 16)
        Me.T_Amount.Name = "T_Amount"
        Me.T_Amount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Amount.Size = New System.Drawing.Size(56, 21)
        Me.T_Amount.TabIndex = 241
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 242
        Me.Label6.Text = "总件数："
        '
        'T_weight
        '
        Me.T_weight.EditValue = ""
        Me.T_weight.Location = New System.Drawing.Point(292, 16)
        Me.T_weight.Name = "T_weight"
        Me.T_weight.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_weight.Size = New System.Drawing.Size(56, 21)
        Me.T_weight.TabIndex = 238
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(244, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 240
        Me.Label7.Text = "总重量："
        '
        'T_vol
        '
        Me.T_vol.EditValue = ""
        Me.T_vol.Location = New System.Drawing.Point(172, 16)
        Me.T_vol.Name = "T_vol"
        Me.T_vol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_vol.Size = New System.Drawing.Size(56, 21)
        Me.T_vol.TabIndex = 231
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(124, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 16)
        Me.Label9.TabIndex = 232
        Me.Label9.Text = "总体积："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.T_Amount1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.T_weight1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.T_vol1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(436, 440)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(348, 48)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "调度信息汇总"
        '
        'T_Amount1
        '
        Me.T_Amount1.EditValue = ""
        Me.T_Amount1.Location = New System.Drawing.Point(56, 16)
        Me.T_Amount1.Name = "T_Amount1"
        Me.T_Amount1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Amount1.Size = New System.Drawing.Size(56, 21)
        Me.T_Amount1.TabIndex = 247
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 248
        Me.Label1.Text = "总件数："
        '
        'T_weight1
        '
        Me.T_weight1.EditValue = ""
        Me.T_weight1.Location = New System.Drawing.Point(272, 16)
        Me.T_weight1.Name = "T_weight1"
        Me.T_weight1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_weight1.Size = New System.Drawing.Size(60, 21)
        Me.T_weight1.TabIndex = 245
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(224, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 246
        Me.Label2.Text = "总重量："
        '
        'T_vol1
        '
        Me.T_vol1.EditValue = ""
        Me.T_vol1.Location = New System.Drawing.Point(160, 16)
        Me.T_vol1.Name = "T_vol1"
        Me.T_vol1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_vol1.Size = New System.Drawing.Size(60, 21)
        Me.T_vol1.TabIndex = 243
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(112, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 244
        Me.Label3.Text = "总体积："
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(544, 220)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox2.TabIndex = 28
        Me.CheckBox2.Text = "CheckBox2"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(104, 220)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox1.TabIndex = 29
        Me.CheckBox1.Text = "CheckBox1"
        '
        'B_Print
        '
        Me.B_Print.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Print.Appearance.Options.UseForeColor = True
        Me.B_Print.Location = New System.Drawing.Point(385, 336)
        Me.B_Print.LookAndFeel.SkinName = "Money Twins"
        Me.B_Print.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Print.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Print.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Print.Name = "B_Print"
        Me.B_Print.Size = New System.Drawing.Size(52, 25)
        Me.B_Print.TabIndex = 30
        Me.B_Print.Text = "打印"
        '
        'FormInAttemper
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(787, 493)
        Me.Controls.Add(Me.B_Print)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.B_Cancel)
        Me.Controls.Add(Me.B_Attemper)
        Me.Controls.Add(Me.DataGrid4)
        Me.Controls.Add(Me.DataGrid2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.DataGrid3)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.B_Exit)
        Me.Name = "FormInAttemper"
        Me.Text = "入库调度"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_weight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_vol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.T_Amount1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_weight1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_vol1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
