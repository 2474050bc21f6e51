Imports StorageBusniessFacadeA
Imports StorageDataAccessA
Partial Class FormGoods
    Inherits StorageCommonA.FormCss

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Enter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents T_GoodsName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Height As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Width As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Weight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Amount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t_id As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents T_State As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents T_GoodsNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents T_ShelfLife As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents B_GoodsType As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents T_BillNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Vol As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_ProducePlace As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Mode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Packaging As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Color As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Type As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Length As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents T_OrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Units As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents t_ProduceDate As DevExpress.XtraEditors.DateEdit

    ' 注意: 以下过程是 Windows 窗体设计器所必需的
    ' 可以使用 Windows 窗体设计器修改它
    ' 不要使用代码编辑器修改它
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.T_OrderNo = New DevExpress.XtraEditors.TextEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.T_Length = New DevExpress.XtraEditors.TextEdit
        Me.T_Type = New DevExpress.XtraEditors.TextEdit
        Me.T_Color = New DevExpress.XtraEditors.TextEdit
        Me.T_Packaging = New DevExpress.XtraEditors.TextEdit
        Me.T_Mode = New DevExpress.XtraEditors.TextEdit
        Me.T_ProducePlace = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.T_Vol = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.T_ShelfLife = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.T_GoodsNo = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.T_State = New DevExpress.XtraEditors.TextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.B_GoodsType = New DevExpress.XtraEditors.ButtonEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.T_Height = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.T_Width = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.T_Weight = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.T_Amount = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.T_GoodsName = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.T_BillNo = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.t_id = New System.Windows.Forms.Label
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.B_Enter = New DevExpress.XtraEditors.SimpleButton
        Me.T_Units = New DevExpress.XtraEditors.ComboBoxEdit
        Me.t_ProduceDate = New DevExpress.XtraEditors.DateEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Length.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Packaging.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Mode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_ProducePlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Vol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_ShelfLife.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_GoodsNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_State.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B_GoodsType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Height.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Width.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Weight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_BillNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.T_Units.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ProduceDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.t_ProduceDate)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.T_OrderNo)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.T_Length)
        Me.GroupBox1.Controls.Add(Me.T_Type)
        Me.GroupBox1.Controls.Add(Me.T_Color)
        Me.GroupBox1.Controls.Add(Me.T_Packaging)
        Me.GroupBox1.Controls.Add(Me.T_Mode)
        Me.GroupBox1.Controls.Add(Me.T_ProducePlace)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.T_Vol)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.T_ShelfLife)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.T_GoodsNo)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.T_State)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.B_GoodsType)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.T_Height)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.T_Width)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.T_Weight)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.T_Amount)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.T_GoodsName)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.T_BillNo)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(588, 124)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'T_OrderNo
        '
        Me.T_OrderNo.EditValue = ""
        Me.T_OrderNo.Location = New System.Drawing.Point(56, 32)
        Me.T_OrderNo.Name = "T_OrderNo"
        Me.T_OrderNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_OrderNo.Properties.ReadOnly = True
        Me.T_OrderNo.Size = New System.Drawing.Size(90, 21)
        Me.T_OrderNo.TabIndex = 349
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(4, 36)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 16)
        Me.Label23.TabIndex = 348
        Me.Label23.Text = "订单号："
        '
        'T_Length
        '
        Me.T_Length.EditValue = ""
        Me.T_Length.Location = New System.Drawing.Point(488, 10)
        Me.T_Length.Name = "T_Length"
        Me.T_Length.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Length.Size = New System.Drawing.Size(80, 21)
        Me.T_Length.TabIndex = 347
        '
        'T_Type
        '
        Me.T_Type.EditValue = ""
        Me.T_Type.Location = New System.Drawing.Point(56, 76)
        Me.T_Type.Name = "T_Type"
        Me.T_Type.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Type.Size = New System.Drawing.Size(90, 21)
        Me.T_Type.TabIndex = 346
        '
        'T_Color
        '
        Me.T_Color.EditValue = ""
        Me.T_Color.Location = New System.Drawing.Point(488, 76)
        Me.T_Color.Name = "T_Color"
        Me.T_Color.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Color.Size = New System.Drawing.Size(80, 21)
        Me.T_Color.TabIndex = 345
        '
        'T_Packaging
        '
        Me.T_Packaging.EditValue = ""
        Me.T_Packaging.Location = New System.Drawing.Point(208, 76)
        Me.T_Packaging.Name = "T_Packaging"
        Me.T_Packaging.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Packaging.Size = New System.Drawing.Size(112, 21)
        Me.T_Packaging.TabIndex = 344
        '
        'T_Mode
        '
        Me.T_Mode.EditValue = ""
        Me.T_Mode.Location = New System.Drawing.Point(356, 76)
        Me.T_Mode.Name = "T_Mode"
        Me.T_Mode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Mode.Size = New System.Drawing.Size(73, 21)
        Me.T_Mode.TabIndex = 343
        '
        'T_ProducePlace
        '
        Me.T_ProducePlace.EditValue = ""
        Me.T_ProducePlace.Location = New System.Drawing.Point(356, 98)
        Me.T_ProducePlace.Name = "T_ProducePlace"
        Me.T_ProducePlace.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_ProducePlace.Size = New System.Drawing.Size(73, 21)
        Me.T_ProducePlace.TabIndex = 342
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(429, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.TabIndex = 341
        Me.Label2.Text = "m3"
        '
        'T_Vol
        '
        Me.T_Vol.EditValue = ""
        Me.T_Vol.Location = New System.Drawing.Point(356, 54)
        Me.T_Vol.Name = "T_Vol"
        Me.T_Vol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Vol.Size = New System.Drawing.Size(73, 21)
        Me.T_Vol.TabIndex = 340
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(320, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 339
        Me.Label1.Text = "体积："
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(568, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(8, 16)
        Me.Label22.TabIndex = 338
        Me.Label22.Text = "m"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(568, 40)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(8, 16)
        Me.Label21.TabIndex = 337
        Me.Label21.Text = "m"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(568, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(8, 16)
        Me.Label20.TabIndex = 336
        Me.Label20.Text = "m"
        '
        'T_ShelfLife
        '
        Me.T_ShelfLife.EditValue = ""
        Me.T_ShelfLife.Location = New System.Drawing.Point(56, 98)
        Me.T_ShelfLife.Name = "T_ShelfLife"
        Me.T_ShelfLife.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_ShelfLife.Size = New System.Drawing.Size(90, 21)
        Me.T_ShelfLife.TabIndex = 335
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(4, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 16)
        Me.Label8.TabIndex = 334
        Me.Label8.Text = "保质期："
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(429, 38)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 16)
        Me.Label19.TabIndex = 333
        Me.Label19.Text = "kg"
        '
        'T_GoodsNo
        '
        Me.T_GoodsNo.EditValue = ""
        Me.T_GoodsNo.Location = New System.Drawing.Point(208, 10)
        Me.T_GoodsNo.Name = "T_GoodsNo"
        Me.T_GoodsNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsNo.Size = New System.Drawing.Size(112, 21)
        Me.T_GoodsNo.TabIndex = 238
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(148, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 16)
        Me.Label18.TabIndex = 237
        Me.Label18.Text = "货物编号："
        '
        'T_State
        '
        Me.T_State.EditValue = "未入库"
        Me.T_State.Location = New System.Drawing.Point(56, 54)
        Me.T_State.Name = "T_State"
        Me.T_State.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_State.Properties.ReadOnly = True
        Me.T_State.Size = New System.Drawing.Size(90, 21)
        Me.T_State.TabIndex = 236
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(4, 58)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 16)
        Me.Label17.TabIndex = 235
        Me.Label17.Text = "状  态："
        '
        'B_GoodsType
        '
        Me.B_GoodsType.EditValue = ""
        Me.B_GoodsType.Location = New System.Drawing.Point(208, 54)
        Me.B_GoodsType.Name = "B_GoodsType"
        Me.B_GoodsType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.B_GoodsType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.B_GoodsType.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.B_GoodsType.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_GoodsType.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_GoodsType.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.B_GoodsType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.B_GoodsType.Size = New System.Drawing.Size(112, 21)
        Me.B_GoodsType.TabIndex = 232
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(148, 58)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 16)
        Me.Label15.TabIndex = 231
        Me.Label15.Text = "货物分类："
        '
        'T_Height
        '
        Me.T_Height.EditValue = ""
        Me.T_Height.Location = New System.Drawing.Point(488, 54)
        Me.T_Height.Name = "T_Height"
        Me.T_Height.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Height.Size = New System.Drawing.Size(80, 21)
        Me.T_Height.TabIndex = 230
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(460, 58)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 16)
        Me.Label12.TabIndex = 229
        Me.Label12.Text = "高："
        '
        'T_Width
        '
        Me.T_Width.EditValue = ""
        Me.T_Width.Location = New System.Drawing.Point(488, 32)
        Me.T_Width.Name = "T_Width"
        Me.T_Width.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Width.Size = New System.Drawing.Size(80, 21)
        Me.T_Width.TabIndex = 228
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(460, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 16)
        Me.Label13.TabIndex = 227
        Me.Label13.Text = "宽："
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(460, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 16)
        Me.Label14.TabIndex = 225
        Me.Label14.Text = "长："
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(320, 103)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 16)
        Me.Label9.TabIndex = 223
        Me.Label9.Text = "产地："
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(320, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 16)
        Me.Label10.TabIndex = 221
        Me.Label10.Text = "样式："
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(448, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 16)
        Me.Label11.TabIndex = 219
        Me.Label11.Text = "颜色："
        '
        'T_Weight
        '
        Me.T_Weight.EditValue = ""
        Me.T_Weight.Location = New System.Drawing.Point(356, 32)
        Me.T_Weight.Name = "T_Weight"
        Me.T_Weight.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Weight.Size = New System.Drawing.Size(73, 21)
        Me.T_Weight.TabIndex = 216
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(320, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 16)
        Me.Label7.TabIndex = 215
        Me.Label7.Text = "重量："
        '
        'T_Amount
        '
        Me.T_Amount.EditValue = ""
        Me.T_Amount.Location = New System.Drawing.Point(356, 10)
        Me.T_Amount.Name = "T_Amount"
        Me.T_Amount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Amount.Size = New System.Drawing.Size(76, 21)
        Me.T_Amount.TabIndex = 214
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(320, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 213
        Me.Label6.Text = "数量："
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(4, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 211
        Me.Label5.Text = "型  号："
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(148, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 209
        Me.Label4.Text = "包装方式："
        '
        'T_GoodsName
        '
        Me.T_GoodsName.EditValue = ""
        Me.T_GoodsName.Location = New System.Drawing.Point(208, 32)
        Me.T_GoodsName.Name = "T_GoodsName"
        Me.T_GoodsName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_GoodsName.Size = New System.Drawing.Size(112, 21)
        Me.T_GoodsName.TabIndex = 208
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(148, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 207
        Me.Label3.Text = "货物名称："
        '
        'T_BillNo
        '
        Me.T_BillNo.EditValue = ""
        Me.T_BillNo.Location = New System.Drawing.Point(56, 10)
        Me.T_BillNo.Name = "T_BillNo"
        Me.T_BillNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_BillNo.Properties.ReadOnly = True
        Me.T_BillNo.Size = New System.Drawing.Size(90, 21)
        Me.T_BillNo.TabIndex = 202
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(4, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 16)
        Me.Label38.TabIndex = 201
        Me.Label38.Text = "委托号："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.t_id)
        Me.GroupBox2.Controls.Add(Me.SimpleButton2)
        Me.GroupBox2.Controls.Add(Me.SimpleButton1)
        Me.GroupBox2.Controls.Add(Me.B_Enter)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 116)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(588, 40)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        't_id
        '
        Me.t_id.Location = New System.Drawing.Point(352, 24)
        Me.t_id.Name = "t_id"
        Me.t_id.Size = New System.Drawing.Size(16, 8)
        Me.t_id.TabIndex = 15
        Me.t_id.Visible = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Location = New System.Drawing.Point(512, 8)
        Me.SimpleButton2.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton2.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(64, 25)
        Me.SimpleButton2.TabIndex = 14
        Me.SimpleButton2.Text = "退出"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(440, 8)
        Me.SimpleButton1.LookAndFeel.SkinName = "Money Twins"
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.LookAndFeel.UseWindowsXPTheme = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(64, 25)
        Me.SimpleButton1.TabIndex = 13
        Me.SimpleButton1.Text = "清除"
        '
        'B_Enter
        '
        Me.B_Enter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.B_Enter.Appearance.Options.UseForeColor = True
        Me.B_Enter.Location = New System.Drawing.Point(368, 8)
        Me.B_Enter.LookAndFeel.SkinName = "Money Twins"
        Me.B_Enter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.B_Enter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.B_Enter.LookAndFeel.UseWindowsXPTheme = False
        Me.B_Enter.Name = "B_Enter"
        Me.B_Enter.Size = New System.Drawing.Size(64, 25)
        Me.B_Enter.TabIndex = 12
        Me.B_Enter.Text = "保存"
        '
        'T_Units
        '
        Me.T_Units.EditValue = "件"
        Me.T_Units.Location = New System.Drawing.Point(432, 7)
        Me.T_Units.Name = "T_Units"
        Me.T_Units.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.T_Units.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.T_Units.Properties.Items.AddRange(New Object() {"件", "托"})
        Me.T_Units.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.T_Units.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.T_Units.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.T_Units.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.T_Units.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.T_Units.Size = New System.Drawing.Size(33, 21)
        Me.T_Units.TabIndex = 363
        '
        't_ProduceDate
        '
        Me.t_ProduceDate.EditValue = ""
        Me.t_ProduceDate.Location = New System.Drawing.Point(208, 98)
        Me.t_ProduceDate.Name = "t_ProduceDate"
        Me.t_ProduceDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.t_ProduceDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.t_ProduceDate.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.t_ProduceDate.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.t_ProduceDate.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.t_ProduceDate.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.t_ProduceDate.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.t_ProduceDate.Size = New System.Drawing.Size(112, 21)
        Me.t_ProduceDate.TabIndex = 350
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(149, 103)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 16)
        Me.Label16.TabIndex = 351
        Me.Label16.Text = "生产日期："
        '
        'FormGoods
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(592, 157)
        Me.Controls.Add(Me.T_Units)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "FormGoods"
        Me.Text = "货物属性"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.T_OrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Length.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Packaging.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Mode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_ProducePlace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Vol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_ShelfLife.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_GoodsNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_State.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B_GoodsType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Height.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Width.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Weight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Amount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_GoodsName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_BillNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.T_Units.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ProduceDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
